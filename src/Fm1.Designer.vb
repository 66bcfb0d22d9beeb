Partial Class Fm1
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Fm1))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Gbox1 = New System.Windows.Forms.GroupBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Btn_kill = New System.Windows.Forms.Button()
        Me.Btn_data_re = New System.Windows.Forms.Button()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Cbx_qnum = New System.Windows.Forms.ComboBox()
        Me.T3 = New System.Windows.Forms.TextBox()
        Me.T1 = New System.Windows.Forms.TextBox()
        Me.T5 = New System.Windows.Forms.TextBox()
        Me.Lb1 = New System.Windows.Forms.Label()
        Me.lb_qsn2 = New System.Windows.Forms.Label()
        Me.Lb_qsn1 = New System.Windows.Forms.Label()
        Me.T4 = New System.Windows.Forms.TextBox()
        Me.T2 = New System.Windows.Forms.TextBox()
        Me.T6 = New System.Windows.Forms.TextBox()
        Me.T10 = New System.Windows.Forms.TextBox()
        Me.T7 = New System.Windows.Forms.TextBox()
        Me.Pb5 = New System.Windows.Forms.PictureBox()
        Me.T8 = New System.Windows.Forms.TextBox()
        Me.T9 = New System.Windows.Forms.TextBox()
        Me.Pb9 = New System.Windows.Forms.PictureBox()
        Me.Pb7 = New System.Windows.Forms.PictureBox()
        Me.Pb2 = New System.Windows.Forms.PictureBox()
        Me.Pb10 = New System.Windows.Forms.PictureBox()
        Me.Pb3 = New System.Windows.Forms.PictureBox()
        Me.Pb4 = New System.Windows.Forms.PictureBox()
        Me.Pb1 = New System.Windows.Forms.PictureBox()
        Me.Pb6 = New System.Windows.Forms.PictureBox()
        Me.Pb8 = New System.Windows.Forms.PictureBox()
        Me.Lb_killc = New System.Windows.Forms.Label()
        Me.lb_kmiddle = New System.Windows.Forms.Label()
        Me.Lb_w1 = New System.Windows.Forms.Label()
        Me.lb_kfanal = New System.Windows.Forms.Label()
        Me.Lb_kfirst = New System.Windows.Forms.Label()
        Me.lb_kzuhea1 = New System.Windows.Forms.Label()
        Me.Lb_killa = New System.Windows.Forms.Label()
        Me.Lb_ynsg = New System.Windows.Forms.Label()
        Me.lb_kswhe = New System.Windows.Forms.Label()
        Me.Lb_k24cha = New System.Windows.Forms.Label()
        Me.lb_khewei = New System.Windows.Forms.Label()
        Me.lb_com24 = New System.Windows.Forms.Label()
        Me.lb_kzuheb2 = New System.Windows.Forms.Label()
        Me.Lb_killb = New System.Windows.Forms.Label()
        Me.lb_kzuhec2 = New System.Windows.Forms.Label()
        Me.lb_kzuheb1 = New System.Windows.Forms.Label()
        Me.Lb_w2 = New System.Windows.Forms.Label()
        Me.lb_kzuhec1 = New System.Windows.Forms.Label()
        Me.lb_kzuhea2 = New System.Windows.Forms.Label()
        Me.lb_save_sn = New System.Windows.Forms.Label()
        Me.lb_w3 = New System.Windows.Forms.Label()
        Me.Tbx_result = New System.Windows.Forms.TextBox()
        Me.Ts1 = New System.Windows.Forms.ToolStrip()
        Me.Tool_open = New System.Windows.Forms.ToolStripButton()
        Me.Tool_data = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.Tool_web = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.Tool_help = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.Tool_about = New System.Windows.Forms.ToolStripButton()
        Me.Gbox2 = New System.Windows.Forms.GroupBox()
        Me.Chk_cal_kzuhea = New System.Windows.Forms.CheckBox()
        Me.Chk_cal_killsn = New System.Windows.Forms.CheckBox()
        Me.Chk_cal_comwei = New System.Windows.Forms.CheckBox()
        Me.Chk_cal_24ca = New System.Windows.Forms.CheckBox()
        Me.Chk_cal_swh = New System.Windows.Forms.CheckBox()
        Me.Chk_cal_hewei = New System.Windows.Forms.CheckBox()
        Me.Chk_cal_end = New System.Windows.Forms.CheckBox()
        Me.Chk_cal_mod = New System.Windows.Forms.CheckBox()
        Me.Chk_cal_first = New System.Windows.Forms.CheckBox()
        Me.Pbx_kzuhe_a1 = New System.Windows.Forms.PictureBox()
        Me.Pbx_kzuhe_a2 = New System.Windows.Forms.PictureBox()
        Me.Pbx_kzuhe_b1 = New System.Windows.Forms.PictureBox()
        Me.Pbx_kzuhe_c1 = New System.Windows.Forms.PictureBox()
        Me.per08 = New System.Windows.Forms.Label()
        Me.per12 = New System.Windows.Forms.Label()
        Me.per11 = New System.Windows.Forms.Label()
        Me.per10 = New System.Windows.Forms.Label()
        Me.Pbx_kzuhe_b2 = New System.Windows.Forms.PictureBox()
        Me.Pbx_kzuhe_c2 = New System.Windows.Forms.PictureBox()
        Me.per07 = New System.Windows.Forms.Label()
        Me.sn10 = New System.Windows.Forms.Label()
        Me.sn9 = New System.Windows.Forms.Label()
        Me.sn8 = New System.Windows.Forms.Label()
        Me.sn7 = New System.Windows.Forms.Label()
        Me.sn6 = New System.Windows.Forms.Label()
        Me.sn5 = New System.Windows.Forms.Label()
        Me.sn4 = New System.Windows.Forms.Label()
        Me.Pbx_k24cha = New System.Windows.Forms.PictureBox()
        Me.sn3 = New System.Windows.Forms.Label()
        Me.sn2 = New System.Windows.Forms.Label()
        Me.sn1 = New System.Windows.Forms.Label()
        Me.Pbx_kswh = New System.Windows.Forms.PictureBox()
        Me.Pbx_kmiddle = New System.Windows.Forms.PictureBox()
        Me.Pbxk_khewei = New System.Windows.Forms.PictureBox()
        Me.Pbx_go6 = New System.Windows.Forms.PictureBox()
        Me.Pbx_go9 = New System.Windows.Forms.PictureBox()
        Me.Pbx_go4 = New System.Windows.Forms.PictureBox()
        Me.Pbx_go7 = New System.Windows.Forms.PictureBox()
        Me.Pbx_go2 = New System.Windows.Forms.PictureBox()
        Me.Pbx_killc = New System.Windows.Forms.PictureBox()
        Me.Pbx_killb = New System.Windows.Forms.PictureBox()
        Me.Pbx_go10 = New System.Windows.Forms.PictureBox()
        Me.Pbx_go8 = New System.Windows.Forms.PictureBox()
        Me.Pbx_go5 = New System.Windows.Forms.PictureBox()
        Me.Pbx_go3 = New System.Windows.Forms.PictureBox()
        Me.Pbx_go1 = New System.Windows.Forms.PictureBox()
        Me.Pbx_killa = New System.Windows.Forms.PictureBox()
        Me.Pbx_kend = New System.Windows.Forms.PictureBox()
        Me.Pbx_cw3 = New System.Windows.Forms.PictureBox()
        Me.Pbx_cw2 = New System.Windows.Forms.PictureBox()
        Me.Pbx_cw1 = New System.Windows.Forms.PictureBox()
        Me.Pbx_kfirst = New System.Windows.Forms.PictureBox()
        Me.per05 = New System.Windows.Forms.Label()
        Me.per03 = New System.Windows.Forms.Label()
        Me.per02 = New System.Windows.Forms.Label()
        Me.per01 = New System.Windows.Forms.Label()
        Me.per04 = New System.Windows.Forms.Label()
        Me.per06 = New System.Windows.Forms.Label()
        Me.per09 = New System.Windows.Forms.Label()
        Me.Chk_cal_com24 = New System.Windows.Forms.CheckBox()
        Me.Chk_cal_kzuhec = New System.Windows.Forms.CheckBox()
        Me.Chk_cal_kzuheb = New System.Windows.Forms.CheckBox()
        Me.Lb_reg1 = New System.Windows.Forms.Label()
        Me.Dview = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.x1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.x2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.x3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.x4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.x5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.del_zhonghe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lb_ad = New System.Windows.Forms.Label()
        Me.Web1 = New System.Windows.Forms.WebBrowser()
        Me.K225DataSet = New DORTARIA.k225DataSet()
        Me.TbBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TbTableAdapter = New DORTARIA.k225DataSetTableAdapters.tbTableAdapter()
        Me.Btn_dadi = New System.Windows.Forms.Button()
        Me.lb_fsn = New System.Windows.Forms.Label()
        Me.Lb_esn = New System.Windows.Forms.Label()
        Me.Cbx_fa = New System.Windows.Forms.ComboBox()
        Me.Cbx_fb = New System.Windows.Forms.ComboBox()
        Me.Cbx_ea = New System.Windows.Forms.ComboBox()
        Me.Cbx_eb = New System.Windows.Forms.ComboBox()
        Me.Tbx_num = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btn_sv = New System.Windows.Forms.Button()
        Me.SaveF1 = New System.Windows.Forms.SaveFileDialog()
        Me.Lb_msg = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Chk_22 = New System.Windows.Forms.CheckBox()
        Me.Chk_21 = New System.Windows.Forms.CheckBox()
        Me.Chk_20 = New System.Windows.Forms.CheckBox()
        Me.Chk_19 = New System.Windows.Forms.CheckBox()
        Me.Chk_18 = New System.Windows.Forms.CheckBox()
        Me.Chk_17 = New System.Windows.Forms.CheckBox()
        Me.Chk_13 = New System.Windows.Forms.CheckBox()
        Me.Btn_default = New System.Windows.Forms.Button()
        Me.Btn_cbxcln = New System.Windows.Forms.Button()
        Me.Chk_09 = New System.Windows.Forms.CheckBox()
        Me.Chk_04 = New System.Windows.Forms.CheckBox()
        Me.Chk_03 = New System.Windows.Forms.CheckBox()
        Me.Chk_02 = New System.Windows.Forms.CheckBox()
        Me.Chk_16 = New System.Windows.Forms.CheckBox()
        Me.Chk_12 = New System.Windows.Forms.CheckBox()
        Me.Chk_08 = New System.Windows.Forms.CheckBox()
        Me.Chk_15 = New System.Windows.Forms.CheckBox()
        Me.Chk_11 = New System.Windows.Forms.CheckBox()
        Me.Chk_07 = New System.Windows.Forms.CheckBox()
        Me.Chk_14 = New System.Windows.Forms.CheckBox()
        Me.Chk_10 = New System.Windows.Forms.CheckBox()
        Me.Chk_06 = New System.Windows.Forms.CheckBox()
        Me.Chk_05 = New System.Windows.Forms.CheckBox()
        Me.Chk_01 = New System.Windows.Forms.CheckBox()
        Me.Cbx_aca = New System.Windows.Forms.ComboBox()
        Me.Cbx_wa = New System.Windows.Forms.ComboBox()
        Me.Cbx_la = New System.Windows.Forms.ComboBox()
        Me.cbx_da = New System.Windows.Forms.ComboBox()
        Me.Cbx_ja = New System.Windows.Forms.ComboBox()
        Me.Cbx_acb = New System.Windows.Forms.ComboBox()
        Me.Cbx_wb = New System.Windows.Forms.ComboBox()
        Me.Cbx_lb = New System.Windows.Forms.ComboBox()
        Me.Cbx_db = New System.Windows.Forms.ComboBox()
        Me.cbx_jb = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Openf1 = New System.Windows.Forms.OpenFileDialog()
        Me.Gbox1.SuspendLayout()
        CType(Me.Pb5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pb9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pb7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pb2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pb10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pb3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pb4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pb1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pb6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pb8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Ts1.SuspendLayout()
        Me.Gbox2.SuspendLayout()
        CType(Me.Pbx_kzuhe_a1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_kzuhe_a2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_kzuhe_b1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_kzuhe_c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_kzuhe_b2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_kzuhe_c2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_k24cha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_kswh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_kmiddle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbxk_khewei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_go6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_go9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_go4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_go7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_go2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_killc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_killb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_go10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_go8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_go5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_go3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_go1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_killa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_kend, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_cw3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_cw2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_cw1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pbx_kfirst, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dview, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K225DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Gbox1
        '
        Me.Gbox1.BackgroundImage = CType(resources.GetObject("Gbox1.BackgroundImage"), System.Drawing.Image)
        Me.Gbox1.Controls.Add(Me.Label20)
        Me.Gbox1.Controls.Add(Me.TextBox1)
        Me.Gbox1.Controls.Add(Me.TextBox3)
        Me.Gbox1.Controls.Add(Me.TextBox2)
        Me.Gbox1.Controls.Add(Me.Btn_kill)
        Me.Gbox1.Controls.Add(Me.Btn_data_re)
        Me.Gbox1.Controls.Add(Me.TextBox4)
        Me.Gbox1.Controls.Add(Me.Cbx_qnum)
        Me.Gbox1.Controls.Add(Me.T3)
        Me.Gbox1.Controls.Add(Me.T1)
        Me.Gbox1.Controls.Add(Me.T5)
        Me.Gbox1.Controls.Add(Me.Lb1)
        Me.Gbox1.Controls.Add(Me.lb_qsn2)
        Me.Gbox1.Controls.Add(Me.Lb_qsn1)
        Me.Gbox1.Controls.Add(Me.T4)
        Me.Gbox1.Controls.Add(Me.T2)
        Me.Gbox1.Controls.Add(Me.T6)
        Me.Gbox1.Controls.Add(Me.T10)
        Me.Gbox1.Controls.Add(Me.T7)
        Me.Gbox1.Controls.Add(Me.Pb5)
        Me.Gbox1.Controls.Add(Me.T8)
        Me.Gbox1.Controls.Add(Me.T9)
        Me.Gbox1.Controls.Add(Me.Pb9)
        Me.Gbox1.Controls.Add(Me.Pb7)
        Me.Gbox1.Controls.Add(Me.Pb2)
        Me.Gbox1.Controls.Add(Me.Pb10)
        Me.Gbox1.Controls.Add(Me.Pb3)
        Me.Gbox1.Controls.Add(Me.Pb4)
        Me.Gbox1.Controls.Add(Me.Pb1)
        Me.Gbox1.Controls.Add(Me.Pb6)
        Me.Gbox1.Controls.Add(Me.Pb8)
        Me.Gbox1.Controls.Add(Me.Lb_killc)
        Me.Gbox1.Controls.Add(Me.lb_kmiddle)
        Me.Gbox1.Controls.Add(Me.Lb_w1)
        Me.Gbox1.Controls.Add(Me.lb_kfanal)
        Me.Gbox1.Controls.Add(Me.Lb_kfirst)
        Me.Gbox1.Controls.Add(Me.lb_kzuhea1)
        Me.Gbox1.Controls.Add(Me.Lb_killa)
        Me.Gbox1.Controls.Add(Me.Lb_ynsg)
        Me.Gbox1.Controls.Add(Me.lb_kswhe)
        Me.Gbox1.Controls.Add(Me.Lb_k24cha)
        Me.Gbox1.Controls.Add(Me.lb_khewei)
        Me.Gbox1.Controls.Add(Me.lb_com24)
        Me.Gbox1.Controls.Add(Me.lb_kzuheb2)
        Me.Gbox1.Controls.Add(Me.Lb_killb)
        Me.Gbox1.Controls.Add(Me.lb_kzuhec2)
        Me.Gbox1.Controls.Add(Me.lb_kzuheb1)
        Me.Gbox1.Controls.Add(Me.Lb_w2)
        Me.Gbox1.Controls.Add(Me.lb_kzuhec1)
        Me.Gbox1.Controls.Add(Me.lb_kzuhea2)
        Me.Gbox1.Controls.Add(Me.lb_save_sn)
        Me.Gbox1.Controls.Add(Me.lb_w3)
        Me.Gbox1.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Gbox1.Location = New System.Drawing.Point(14, 63)
        Me.Gbox1.Name = "Gbox1"
        Me.Gbox1.Size = New System.Drawing.Size(150, 390)
        Me.Gbox1.TabIndex = 30
        Me.Gbox1.TabStop = False
        Me.Gbox1.Text = "【数据录入】"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.FromArgb(236, 233, 216)
        Me.Label20.ForeColor = System.Drawing.Color.DarkGray
        Me.Label20.Location = New System.Drawing.Point(7, 112)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(137, 12)
        Me.Label20.TabIndex = 169
        Me.Label20.Text = "-- 录入近期开奖数据 --"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Enabled = False
        Me.TextBox1.Location = New System.Drawing.Point(18, 25)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(115, 2)
        Me.TextBox1.TabIndex = 154
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.DimGray
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox3.Enabled = False
        Me.TextBox3.Location = New System.Drawing.Point(18, 93)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(115, 2)
        Me.TextBox3.TabIndex = 153
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.DimGray
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.Enabled = False
        Me.TextBox2.Location = New System.Drawing.Point(133, 26)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(2, 69)
        Me.TextBox2.TabIndex = 152
        '
        'Btn_kill
        '
        Me.Btn_kill.Enabled = False
        Me.Btn_kill.ForeColor = System.Drawing.Color.Red
        Me.Btn_kill.Location = New System.Drawing.Point(25, 280)
        Me.Btn_kill.Name = "Btn_kill"
        Me.Btn_kill.Size = New System.Drawing.Size(100, 35)
        Me.Btn_kill.TabIndex = 34
        Me.Btn_kill.Text = "算号/保存(&K)"
        Me.Btn_kill.UseVisualStyleBackColor = True
        '
        'Btn_data_re
        '
        Me.Btn_data_re.Enabled = False
        Me.Btn_data_re.ForeColor = System.Drawing.Color.Black
        Me.Btn_data_re.Location = New System.Drawing.Point(25, 334)
        Me.Btn_data_re.Name = "Btn_data_re"
        Me.Btn_data_re.Size = New System.Drawing.Size(100, 35)
        Me.Btn_data_re.TabIndex = 17
        Me.Btn_data_re.Text = "重录(&O)"
        Me.Btn_data_re.UseVisualStyleBackColor = True
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.White
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox4.Enabled = False
        Me.TextBox4.Location = New System.Drawing.Point(16, 25)
        Me.TextBox4.Multiline = True
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(2, 70)
        Me.TextBox4.TabIndex = 151
        '
        'Cbx_qnum
        '
        Me.Cbx_qnum.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cbx_qnum.FormattingEnabled = True
        Me.Cbx_qnum.Items.AddRange(New Object() {"2009085", "2009086", "2009087", "2009088", "2009089", "2009090", "2009091", "2009092", "2009093", "2009094", "2009095", "2009096", "2009097", "2009098", "2009099", "2009100", "2009101", "2009102", "2009103", "2009104", "2009105", "2009106", "2009107", "2009108", "2009109", "2009110", "2009111", "2009112", "2009113", "2009114", "2009115", "2009116", "2009117", "2009118", "2009119", "2009120", "2009121", "2009122", "2009123", "2009124", "2009125", "2009126", "2009127", "2009128", "2009129", "2009130", "2009131", "2009132", "2009133", "2009134", "2009135", "2009136", "2009137", "2009138", "2009139", "2009140", "2009141", "2009142", "2009143", "2009144", "2009145", "2009146", "2009147", "2009148", "2009149", "2009150", "2009151", "2009152", "2009153", "2009154", "2009155", "2009156", "2009157", "2009158", "2009159", "2009160", "2009161", "2009162", "2009163", "2009164", "2009165", "2009166", "2009167", "2009168", "2009169", "2009170", "2009171", "2009172", "2009173", "2009174", "2009175", "期号呢?"})
        Me.Cbx_qnum.Location = New System.Drawing.Point(38, 60)
        Me.Cbx_qnum.Name = "Cbx_qnum"
        Me.Cbx_qnum.Size = New System.Drawing.Size(75, 20)
        Me.Cbx_qnum.TabIndex = 1
        '
        'T3
        '
        Me.T3.BackColor = System.Drawing.Color.Gainsboro
        Me.T3.Enabled = False
        Me.T3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.T3.ForeColor = System.Drawing.Color.Red
        Me.T3.Location = New System.Drawing.Point(62, 162)
        Me.T3.MaxLength = 2
        Me.T3.Name = "T3"
        Me.T3.Size = New System.Drawing.Size(25, 23)
        Me.T3.TabIndex = 4
        Me.T3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T1
        '
        Me.T1.AcceptsReturn = True
        Me.T1.BackColor = System.Drawing.Color.Gainsboro
        Me.T1.Enabled = False
        Me.T1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.T1.ForeColor = System.Drawing.Color.Red
        Me.T1.Location = New System.Drawing.Point(8, 162)
        Me.T1.MaxLength = 2
        Me.T1.Name = "T1"
        Me.T1.Size = New System.Drawing.Size(25, 23)
        Me.T1.TabIndex = 2
        Me.T1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T5
        '
        Me.T5.BackColor = System.Drawing.Color.Gainsboro
        Me.T5.Enabled = False
        Me.T5.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.T5.ForeColor = System.Drawing.Color.Red
        Me.T5.Location = New System.Drawing.Point(116, 162)
        Me.T5.MaxLength = 2
        Me.T5.Name = "T5"
        Me.T5.Size = New System.Drawing.Size(25, 23)
        Me.T5.TabIndex = 6
        Me.T5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lb1
        '
        Me.Lb1.AutoSize = True
        Me.Lb1.BackColor = System.Drawing.Color.FromArgb(236, 233, 216)
        Me.Lb1.ForeColor = System.Drawing.Color.Red
        Me.Lb1.Location = New System.Drawing.Point(58, 38)
        Me.Lb1.Name = "Lb1"
        Me.Lb1.Size = New System.Drawing.Size(35, 12)
        Me.Lb1.TabIndex = 0
        Me.Lb1.Text = "期 号"
        '
        'lb_qsn2
        '
        Me.lb_qsn2.AutoSize = True
        Me.lb_qsn2.BackColor = System.Drawing.Color.FromArgb(236, 233, 216)
        Me.lb_qsn2.ForeColor = System.Drawing.Color.Black
        Me.lb_qsn2.Location = New System.Drawing.Point(8, 207)
        Me.lb_qsn2.Name = "lb_qsn2"
        Me.lb_qsn2.Size = New System.Drawing.Size(65, 12)
        Me.lb_qsn2.TabIndex = 23
        Me.lb_qsn2.Text = "b.第 ? 期:"
        '
        'Lb_qsn1
        '
        Me.Lb_qsn1.AutoSize = True
        Me.Lb_qsn1.BackColor = System.Drawing.Color.FromArgb(236, 233, 216)
        Me.Lb_qsn1.ForeColor = System.Drawing.Color.Black
        Me.Lb_qsn1.Location = New System.Drawing.Point(8, 138)
        Me.Lb_qsn1.Name = "Lb_qsn1"
        Me.Lb_qsn1.Size = New System.Drawing.Size(65, 12)
        Me.Lb_qsn1.TabIndex = 22
        Me.Lb_qsn1.Text = "a.第 ? 期:"
        '
        'T4
        '
        Me.T4.BackColor = System.Drawing.Color.Gainsboro
        Me.T4.Enabled = False
        Me.T4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.T4.ForeColor = System.Drawing.Color.Red
        Me.T4.Location = New System.Drawing.Point(89, 162)
        Me.T4.MaxLength = 2
        Me.T4.Name = "T4"
        Me.T4.Size = New System.Drawing.Size(25, 23)
        Me.T4.TabIndex = 5
        Me.T4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T2
        '
        Me.T2.BackColor = System.Drawing.Color.Gainsboro
        Me.T2.Enabled = False
        Me.T2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.T2.ForeColor = System.Drawing.Color.Red
        Me.T2.Location = New System.Drawing.Point(35, 162)
        Me.T2.MaxLength = 2
        Me.T2.Name = "T2"
        Me.T2.Size = New System.Drawing.Size(25, 23)
        Me.T2.TabIndex = 3
        Me.T2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T6
        '
        Me.T6.BackColor = System.Drawing.Color.Gainsboro
        Me.T6.Enabled = False
        Me.T6.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.T6.ForeColor = System.Drawing.Color.Red
        Me.T6.Location = New System.Drawing.Point(8, 231)
        Me.T6.MaxLength = 2
        Me.T6.Name = "T6"
        Me.T6.Size = New System.Drawing.Size(25, 23)
        Me.T6.TabIndex = 7
        Me.T6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T10
        '
        Me.T10.BackColor = System.Drawing.Color.Gainsboro
        Me.T10.Enabled = False
        Me.T10.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.T10.ForeColor = System.Drawing.Color.Red
        Me.T10.Location = New System.Drawing.Point(116, 231)
        Me.T10.MaxLength = 2
        Me.T10.Name = "T10"
        Me.T10.Size = New System.Drawing.Size(25, 23)
        Me.T10.TabIndex = 11
        Me.T10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T7
        '
        Me.T7.AcceptsReturn = True
        Me.T7.BackColor = System.Drawing.Color.Gainsboro
        Me.T7.Enabled = False
        Me.T7.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.T7.ForeColor = System.Drawing.Color.Red
        Me.T7.Location = New System.Drawing.Point(35, 231)
        Me.T7.MaxLength = 2
        Me.T7.Name = "T7"
        Me.T7.Size = New System.Drawing.Size(25, 23)
        Me.T7.TabIndex = 8
        Me.T7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Pb5
        '
        Me.Pb5.BackgroundImage = CType(resources.GetObject("Pb5.BackgroundImage"), System.Drawing.Image)
        Me.Pb5.Enabled = False
        Me.Pb5.Location = New System.Drawing.Point(116, 160)
        Me.Pb5.Name = "Pb5"
        Me.Pb5.Size = New System.Drawing.Size(26, 26)
        Me.Pb5.TabIndex = 0
        Me.Pb5.TabStop = False
        Me.Pb5.Visible = False
        '
        'T8
        '
        Me.T8.BackColor = System.Drawing.Color.Gainsboro
        Me.T8.Enabled = False
        Me.T8.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.T8.ForeColor = System.Drawing.Color.Red
        Me.T8.Location = New System.Drawing.Point(62, 231)
        Me.T8.MaxLength = 2
        Me.T8.Name = "T8"
        Me.T8.Size = New System.Drawing.Size(25, 23)
        Me.T8.TabIndex = 9
        Me.T8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T9
        '
        Me.T9.BackColor = System.Drawing.Color.Gainsboro
        Me.T9.Enabled = False
        Me.T9.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.T9.ForeColor = System.Drawing.Color.Red
        Me.T9.Location = New System.Drawing.Point(89, 231)
        Me.T9.MaxLength = 2
        Me.T9.Name = "T9"
        Me.T9.Size = New System.Drawing.Size(25, 23)
        Me.T9.TabIndex = 10
        Me.T9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Pb9
        '
        Me.Pb9.BackgroundImage = CType(resources.GetObject("Pb9.BackgroundImage"), System.Drawing.Image)
        Me.Pb9.Enabled = False
        Me.Pb9.Location = New System.Drawing.Point(89, 229)
        Me.Pb9.Name = "Pb9"
        Me.Pb9.Size = New System.Drawing.Size(26, 26)
        Me.Pb9.TabIndex = 0
        Me.Pb9.TabStop = False
        Me.Pb9.Visible = False
        '
        'Pb7
        '
        Me.Pb7.BackgroundImage = CType(resources.GetObject("Pb7.BackgroundImage"), System.Drawing.Image)
        Me.Pb7.Enabled = False
        Me.Pb7.Location = New System.Drawing.Point(35, 229)
        Me.Pb7.Name = "Pb7"
        Me.Pb7.Size = New System.Drawing.Size(26, 26)
        Me.Pb7.TabIndex = 0
        Me.Pb7.TabStop = False
        Me.Pb7.Visible = False
        '
        'Pb2
        '
        Me.Pb2.BackgroundImage = CType(resources.GetObject("Pb2.BackgroundImage"), System.Drawing.Image)
        Me.Pb2.Enabled = False
        Me.Pb2.Location = New System.Drawing.Point(35, 160)
        Me.Pb2.Name = "Pb2"
        Me.Pb2.Size = New System.Drawing.Size(26, 26)
        Me.Pb2.TabIndex = 0
        Me.Pb2.TabStop = False
        Me.Pb2.Visible = False
        '
        'Pb10
        '
        Me.Pb10.BackgroundImage = CType(resources.GetObject("Pb10.BackgroundImage"), System.Drawing.Image)
        Me.Pb10.Enabled = False
        Me.Pb10.Location = New System.Drawing.Point(116, 229)
        Me.Pb10.Name = "Pb10"
        Me.Pb10.Size = New System.Drawing.Size(26, 26)
        Me.Pb10.TabIndex = 0
        Me.Pb10.TabStop = False
        Me.Pb10.Visible = False
        '
        'Pb3
        '
        Me.Pb3.BackgroundImage = CType(resources.GetObject("Pb3.BackgroundImage"), System.Drawing.Image)
        Me.Pb3.Enabled = False
        Me.Pb3.Location = New System.Drawing.Point(62, 160)
        Me.Pb3.Name = "Pb3"
        Me.Pb3.Size = New System.Drawing.Size(26, 26)
        Me.Pb3.TabIndex = 0
        Me.Pb3.TabStop = False
        Me.Pb3.Visible = False
        '
        'Pb4
        '
        Me.Pb4.BackgroundImage = CType(resources.GetObject("Pb4.BackgroundImage"), System.Drawing.Image)
        Me.Pb4.Enabled = False
        Me.Pb4.Location = New System.Drawing.Point(89, 160)
        Me.Pb4.Name = "Pb4"
        Me.Pb4.Size = New System.Drawing.Size(26, 26)
        Me.Pb4.TabIndex = 0
        Me.Pb4.TabStop = False
        Me.Pb4.Visible = False
        '
        'Pb1
        '
        Me.Pb1.BackgroundImage = CType(resources.GetObject("Pb1.BackgroundImage"), System.Drawing.Image)
        Me.Pb1.Enabled = False
        Me.Pb1.Location = New System.Drawing.Point(8, 160)
        Me.Pb1.Name = "Pb1"
        Me.Pb1.Size = New System.Drawing.Size(26, 26)
        Me.Pb1.TabIndex = 0
        Me.Pb1.TabStop = False
        Me.Pb1.Visible = False
        '
        'Pb6
        '
        Me.Pb6.BackgroundImage = CType(resources.GetObject("Pb6.BackgroundImage"), System.Drawing.Image)
        Me.Pb6.Enabled = False
        Me.Pb6.Location = New System.Drawing.Point(8, 229)
        Me.Pb6.Name = "Pb6"
        Me.Pb6.Size = New System.Drawing.Size(26, 26)
        Me.Pb6.TabIndex = 0
        Me.Pb6.TabStop = False
        Me.Pb6.Visible = False
        '
        'Pb8
        '
        Me.Pb8.BackgroundImage = CType(resources.GetObject("Pb8.BackgroundImage"), System.Drawing.Image)
        Me.Pb8.Enabled = False
        Me.Pb8.Location = New System.Drawing.Point(62, 229)
        Me.Pb8.Name = "Pb8"
        Me.Pb8.Size = New System.Drawing.Size(26, 26)
        Me.Pb8.TabIndex = 0
        Me.Pb8.TabStop = False
        Me.Pb8.Visible = False
        '
        'Lb_killc
        '
        Me.Lb_killc.AutoSize = True
        Me.Lb_killc.Location = New System.Drawing.Point(40, 289)
        Me.Lb_killc.Name = "Lb_killc"
        Me.Lb_killc.Size = New System.Drawing.Size(53, 12)
        Me.Lb_killc.TabIndex = 109
        Me.Lb_killc.Text = "Lb_killc"
        Me.Lb_killc.Visible = False
        '
        'lb_kmiddle
        '
        Me.lb_kmiddle.AutoSize = True
        Me.lb_kmiddle.Location = New System.Drawing.Point(40, 289)
        Me.lb_kmiddle.Name = "lb_kmiddle"
        Me.lb_kmiddle.Size = New System.Drawing.Size(65, 12)
        Me.lb_kmiddle.TabIndex = 109
        Me.lb_kmiddle.Text = "lb_kmiddle"
        Me.lb_kmiddle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_kmiddle.Visible = False
        '
        'Lb_w1
        '
        Me.Lb_w1.AutoSize = True
        Me.Lb_w1.Location = New System.Drawing.Point(40, 292)
        Me.Lb_w1.Name = "Lb_w1"
        Me.Lb_w1.Size = New System.Drawing.Size(35, 12)
        Me.Lb_w1.TabIndex = 109
        Me.Lb_w1.Text = "Lb_w1"
        Me.Lb_w1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lb_w1.Visible = False
        '
        'lb_kfanal
        '
        Me.lb_kfanal.AutoSize = True
        Me.lb_kfanal.Location = New System.Drawing.Point(40, 289)
        Me.lb_kfanal.Name = "lb_kfanal"
        Me.lb_kfanal.Size = New System.Drawing.Size(59, 12)
        Me.lb_kfanal.TabIndex = 109
        Me.lb_kfanal.Text = "lb_kfanal"
        Me.lb_kfanal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_kfanal.Visible = False
        '
        'Lb_kfirst
        '
        Me.Lb_kfirst.AutoSize = True
        Me.Lb_kfirst.Location = New System.Drawing.Point(40, 289)
        Me.Lb_kfirst.Name = "Lb_kfirst"
        Me.Lb_kfirst.Size = New System.Drawing.Size(59, 12)
        Me.Lb_kfirst.TabIndex = 109
        Me.Lb_kfirst.Text = "Lb_kfirst"
        Me.Lb_kfirst.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lb_kfirst.Visible = False
        '
        'lb_kzuhea1
        '
        Me.lb_kzuhea1.AutoSize = True
        Me.lb_kzuhea1.Location = New System.Drawing.Point(40, 289)
        Me.lb_kzuhea1.Name = "lb_kzuhea1"
        Me.lb_kzuhea1.Size = New System.Drawing.Size(65, 12)
        Me.lb_kzuhea1.TabIndex = 109
        Me.lb_kzuhea1.Text = "lb_kzuhea1"
        Me.lb_kzuhea1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_kzuhea1.Visible = False
        '
        'Lb_killa
        '
        Me.Lb_killa.AutoSize = True
        Me.Lb_killa.Location = New System.Drawing.Point(40, 289)
        Me.Lb_killa.Name = "Lb_killa"
        Me.Lb_killa.Size = New System.Drawing.Size(53, 12)
        Me.Lb_killa.TabIndex = 109
        Me.Lb_killa.Text = "Lb_killa"
        Me.Lb_killa.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lb_killa.Visible = False
        '
        'Lb_ynsg
        '
        Me.Lb_ynsg.AutoSize = True
        Me.Lb_ynsg.Location = New System.Drawing.Point(40, 292)
        Me.Lb_ynsg.Name = "Lb_ynsg"
        Me.Lb_ynsg.Size = New System.Drawing.Size(47, 12)
        Me.Lb_ynsg.TabIndex = 41
        Me.Lb_ynsg.Text = "rgyesno"
        Me.Lb_ynsg.Visible = False
        '
        'lb_kswhe
        '
        Me.lb_kswhe.AutoSize = True
        Me.lb_kswhe.Location = New System.Drawing.Point(40, 289)
        Me.lb_kswhe.Name = "lb_kswhe"
        Me.lb_kswhe.Size = New System.Drawing.Size(53, 12)
        Me.lb_kswhe.TabIndex = 109
        Me.lb_kswhe.Text = "lb_kswhe"
        Me.lb_kswhe.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_kswhe.Visible = False
        '
        'Lb_k24cha
        '
        Me.Lb_k24cha.AutoSize = True
        Me.Lb_k24cha.Location = New System.Drawing.Point(40, 289)
        Me.Lb_k24cha.Name = "Lb_k24cha"
        Me.Lb_k24cha.Size = New System.Drawing.Size(59, 12)
        Me.Lb_k24cha.TabIndex = 109
        Me.Lb_k24cha.Text = "Lb_k24cha"
        Me.Lb_k24cha.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lb_k24cha.Visible = False
        '
        'lb_khewei
        '
        Me.lb_khewei.AutoSize = True
        Me.lb_khewei.Location = New System.Drawing.Point(40, 289)
        Me.lb_khewei.Name = "lb_khewei"
        Me.lb_khewei.Size = New System.Drawing.Size(59, 12)
        Me.lb_khewei.TabIndex = 109
        Me.lb_khewei.Text = "lb_khewei"
        Me.lb_khewei.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_khewei.Visible = False
        '
        'lb_com24
        '
        Me.lb_com24.AutoSize = True
        Me.lb_com24.Location = New System.Drawing.Point(40, 289)
        Me.lb_com24.Name = "lb_com24"
        Me.lb_com24.Size = New System.Drawing.Size(53, 12)
        Me.lb_com24.TabIndex = 109
        Me.lb_com24.Text = "lb_com24"
        Me.lb_com24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_com24.Visible = False
        '
        'lb_kzuheb2
        '
        Me.lb_kzuheb2.AutoSize = True
        Me.lb_kzuheb2.Location = New System.Drawing.Point(40, 289)
        Me.lb_kzuheb2.Name = "lb_kzuheb2"
        Me.lb_kzuheb2.Size = New System.Drawing.Size(65, 12)
        Me.lb_kzuheb2.TabIndex = 109
        Me.lb_kzuheb2.Text = "lb_kzuheb2"
        Me.lb_kzuheb2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_kzuheb2.Visible = False
        '
        'Lb_killb
        '
        Me.Lb_killb.AutoSize = True
        Me.Lb_killb.Location = New System.Drawing.Point(40, 289)
        Me.Lb_killb.Name = "Lb_killb"
        Me.Lb_killb.Size = New System.Drawing.Size(53, 12)
        Me.Lb_killb.TabIndex = 109
        Me.Lb_killb.Text = "Lb_killb"
        Me.Lb_killb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lb_killb.Visible = False
        '
        'lb_kzuhec2
        '
        Me.lb_kzuhec2.AutoSize = True
        Me.lb_kzuhec2.Location = New System.Drawing.Point(40, 289)
        Me.lb_kzuhec2.Name = "lb_kzuhec2"
        Me.lb_kzuhec2.Size = New System.Drawing.Size(65, 12)
        Me.lb_kzuhec2.TabIndex = 109
        Me.lb_kzuhec2.Text = "lb_kzuhec2"
        Me.lb_kzuhec2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_kzuhec2.Visible = False
        '
        'lb_kzuheb1
        '
        Me.lb_kzuheb1.AutoSize = True
        Me.lb_kzuheb1.Location = New System.Drawing.Point(40, 289)
        Me.lb_kzuheb1.Name = "lb_kzuheb1"
        Me.lb_kzuheb1.Size = New System.Drawing.Size(65, 12)
        Me.lb_kzuheb1.TabIndex = 109
        Me.lb_kzuheb1.Text = "lb_kzuheb1"
        Me.lb_kzuheb1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_kzuheb1.Visible = False
        '
        'Lb_w2
        '
        Me.Lb_w2.AutoSize = True
        Me.Lb_w2.Location = New System.Drawing.Point(40, 292)
        Me.Lb_w2.Name = "Lb_w2"
        Me.Lb_w2.Size = New System.Drawing.Size(35, 12)
        Me.Lb_w2.TabIndex = 109
        Me.Lb_w2.Text = "Lb_w2"
        Me.Lb_w2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lb_w2.Visible = False
        '
        'lb_kzuhec1
        '
        Me.lb_kzuhec1.AutoSize = True
        Me.lb_kzuhec1.Location = New System.Drawing.Point(40, 289)
        Me.lb_kzuhec1.Name = "lb_kzuhec1"
        Me.lb_kzuhec1.Size = New System.Drawing.Size(65, 12)
        Me.lb_kzuhec1.TabIndex = 109
        Me.lb_kzuhec1.Text = "lb_kzuhec1"
        Me.lb_kzuhec1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_kzuhec1.Visible = False
        '
        'lb_kzuhea2
        '
        Me.lb_kzuhea2.AutoSize = True
        Me.lb_kzuhea2.Location = New System.Drawing.Point(40, 289)
        Me.lb_kzuhea2.Name = "lb_kzuhea2"
        Me.lb_kzuhea2.Size = New System.Drawing.Size(65, 12)
        Me.lb_kzuhea2.TabIndex = 109
        Me.lb_kzuhea2.Text = "lb_kzuhea2"
        Me.lb_kzuhea2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_kzuhea2.Visible = False
        '
        'lb_save_sn
        '
        Me.lb_save_sn.AutoSize = True
        Me.lb_save_sn.Location = New System.Drawing.Point(40, 289)
        Me.lb_save_sn.Name = "lb_save_sn"
        Me.lb_save_sn.Size = New System.Drawing.Size(65, 12)
        Me.lb_save_sn.TabIndex = 109
        Me.lb_save_sn.Text = "lb_save_sn"
        Me.lb_save_sn.Visible = False
        '
        'lb_w3
        '
        Me.lb_w3.AutoSize = True
        Me.lb_w3.Location = New System.Drawing.Point(40, 292)
        Me.lb_w3.Name = "lb_w3"
        Me.lb_w3.Size = New System.Drawing.Size(35, 12)
        Me.lb_w3.TabIndex = 109
        Me.lb_w3.Text = "lb_w3"
        Me.lb_w3.Visible = False
        '
        'Tbx_result
        '
        Me.Tbx_result.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Tbx_result.Location = New System.Drawing.Point(654, 78)
        Me.Tbx_result.Multiline = True
        Me.Tbx_result.Name = "Tbx_result"
        Me.Tbx_result.ReadOnly = True
        Me.Tbx_result.Size = New System.Drawing.Size(118, 345)
        Me.Tbx_result.TabIndex = 154
        Me.Tbx_result.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Ts1
        '
        Me.Ts1.BackgroundImage = My.Resources.Resources.toolbk
        Me.Ts1.ImageScalingSize = New System.Drawing.Size(30, 30)
        Me.Ts1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tool_open, Me.Tool_data, Me.ToolStripSeparator1, Me.Tool_web, Me.ToolStripSeparator4, Me.Tool_help, Me.ToolStripSeparator3, Me.Tool_about})
        Me.Ts1.Location = New System.Drawing.Point(0, 0)
        Me.Ts1.Name = "Ts1"
        Me.Ts1.Size = New System.Drawing.Size(784, 49)
        Me.Ts1.TabIndex = 108
        Me.Ts1.Text = "ToolStrip1"
        '
        'Tool_open
        '
        Me.Tool_open.Image = My.Resources.Resources.tl_open
        Me.Tool_open.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tool_open.Name = "Tool_open"
        Me.Tool_open.Size = New System.Drawing.Size(75, 46)
        Me.Tool_open.Text = "打开投注(&O)"
        Me.Tool_open.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Tool_data
        '
        Me.Tool_data.Image = My.Resources.Resources.tl_his
        Me.Tool_data.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tool_data.Name = "Tool_data"
        Me.Tool_data.Size = New System.Drawing.Size(75, 46)
        Me.Tool_data.Text = "数据查询(&D)"
        Me.Tool_data.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tool_data.ToolTipText = "查询算号历史..."
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 49)
        '
        'Tool_web
        '
        Me.Tool_web.Image = My.Resources.Resources.tl_web
        Me.Tool_web.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tool_web.Name = "Tool_web"
        Me.Tool_web.Size = New System.Drawing.Size(75, 46)
        Me.Tool_web.Text = "程序主页(&E)"
        Me.Tool_web.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tool_web.ToolTipText = "访问软件主页"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 49)
        '
        'Tool_help
        '
        Me.Tool_help.Image = My.Resources.Resources.tl_help
        Me.Tool_help.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tool_help.Name = "Tool_help"
        Me.Tool_help.Size = New System.Drawing.Size(75, 46)
        Me.Tool_help.Text = "操作帮助(&H)"
        Me.Tool_help.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tool_help.ToolTipText = "阅读帮助文档"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 49)
        '
        'Tool_about
        '
        Me.Tool_about.Image = My.Resources.Resources.tl_about
        Me.Tool_about.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tool_about.Name = "Tool_about"
        Me.Tool_about.Size = New System.Drawing.Size(69, 46)
        Me.Tool_about.Text = "关于(&A)..."
        Me.Tool_about.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Tool_about.ToolTipText = "了解本程序"
        '
        'Gbox2
        '
        Me.Gbox2.BackgroundImage = CType(resources.GetObject("Gbox2.BackgroundImage"), System.Drawing.Image)
        Me.Gbox2.Controls.Add(Me.Chk_cal_kzuhea)
        Me.Gbox2.Controls.Add(Me.Chk_cal_killsn)
        Me.Gbox2.Controls.Add(Me.Chk_cal_comwei)
        Me.Gbox2.Controls.Add(Me.Chk_cal_24ca)
        Me.Gbox2.Controls.Add(Me.Chk_cal_swh)
        Me.Gbox2.Controls.Add(Me.Chk_cal_hewei)
        Me.Gbox2.Controls.Add(Me.Chk_cal_end)
        Me.Gbox2.Controls.Add(Me.Chk_cal_mod)
        Me.Gbox2.Controls.Add(Me.Chk_cal_first)
        Me.Gbox2.Controls.Add(Me.Pbx_kzuhe_a1)
        Me.Gbox2.Controls.Add(Me.Pbx_kzuhe_a2)
        Me.Gbox2.Controls.Add(Me.Pbx_kzuhe_b1)
        Me.Gbox2.Controls.Add(Me.Pbx_kzuhe_c1)
        Me.Gbox2.Controls.Add(Me.per08)
        Me.Gbox2.Controls.Add(Me.per12)
        Me.Gbox2.Controls.Add(Me.per11)
        Me.Gbox2.Controls.Add(Me.per10)
        Me.Gbox2.Controls.Add(Me.Pbx_kzuhe_b2)
        Me.Gbox2.Controls.Add(Me.Pbx_kzuhe_c2)
        Me.Gbox2.Controls.Add(Me.per07)
        Me.Gbox2.Controls.Add(Me.sn10)
        Me.Gbox2.Controls.Add(Me.sn9)
        Me.Gbox2.Controls.Add(Me.sn8)
        Me.Gbox2.Controls.Add(Me.sn7)
        Me.Gbox2.Controls.Add(Me.sn6)
        Me.Gbox2.Controls.Add(Me.sn5)
        Me.Gbox2.Controls.Add(Me.sn4)
        Me.Gbox2.Controls.Add(Me.Pbx_k24cha)
        Me.Gbox2.Controls.Add(Me.sn3)
        Me.Gbox2.Controls.Add(Me.sn2)
        Me.Gbox2.Controls.Add(Me.sn1)
        Me.Gbox2.Controls.Add(Me.Pbx_kswh)
        Me.Gbox2.Controls.Add(Me.Pbx_kmiddle)
        Me.Gbox2.Controls.Add(Me.Pbxk_khewei)
        Me.Gbox2.Controls.Add(Me.Pbx_go6)
        Me.Gbox2.Controls.Add(Me.Pbx_go9)
        Me.Gbox2.Controls.Add(Me.Pbx_go4)
        Me.Gbox2.Controls.Add(Me.Pbx_go7)
        Me.Gbox2.Controls.Add(Me.Pbx_go2)
        Me.Gbox2.Controls.Add(Me.Pbx_killc)
        Me.Gbox2.Controls.Add(Me.Pbx_killb)
        Me.Gbox2.Controls.Add(Me.Pbx_go10)
        Me.Gbox2.Controls.Add(Me.Pbx_go8)
        Me.Gbox2.Controls.Add(Me.Pbx_go5)
        Me.Gbox2.Controls.Add(Me.Pbx_go3)
        Me.Gbox2.Controls.Add(Me.Pbx_go1)
        Me.Gbox2.Controls.Add(Me.Pbx_killa)
        Me.Gbox2.Controls.Add(Me.Pbx_kend)
        Me.Gbox2.Controls.Add(Me.Pbx_cw3)
        Me.Gbox2.Controls.Add(Me.Pbx_cw2)
        Me.Gbox2.Controls.Add(Me.Pbx_cw1)
        Me.Gbox2.Controls.Add(Me.Pbx_kfirst)
        Me.Gbox2.Controls.Add(Me.per05)
        Me.Gbox2.Controls.Add(Me.per03)
        Me.Gbox2.Controls.Add(Me.per02)
        Me.Gbox2.Controls.Add(Me.per01)
        Me.Gbox2.Controls.Add(Me.per04)
        Me.Gbox2.Controls.Add(Me.per06)
        Me.Gbox2.Controls.Add(Me.per09)
        Me.Gbox2.Controls.Add(Me.Chk_cal_com24)
        Me.Gbox2.Controls.Add(Me.Chk_cal_kzuhec)
        Me.Gbox2.Controls.Add(Me.Chk_cal_kzuheb)
        Me.Gbox2.Enabled = False
        Me.Gbox2.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Gbox2.Location = New System.Drawing.Point(172, 63)
        Me.Gbox2.Name = "Gbox2"
        Me.Gbox2.Size = New System.Drawing.Size(280, 390)
        Me.Gbox2.TabIndex = 39
        Me.Gbox2.TabStop = False
        Me.Gbox2.Text = "【算号/大底容错】(打勾即不同意)"
        '
        'Chk_cal_kzuhea
        '
        Me.Chk_cal_kzuhea.AutoSize = True
        Me.Chk_cal_kzuhea.BackgroundImage = CType(resources.GetObject("Chk_cal_kzuhea.BackgroundImage"), System.Drawing.Image)
        Me.Chk_cal_kzuhea.ForeColor = System.Drawing.Color.Black
        Me.Chk_cal_kzuhea.Location = New System.Drawing.Point(106, 125)
        Me.Chk_cal_kzuhea.Name = "Chk_cal_kzuhea"
        Me.Chk_cal_kzuhea.Size = New System.Drawing.Size(84, 16)
        Me.Chk_cal_kzuhea.TabIndex = 170
        Me.Chk_cal_kzuhea.Text = "不出组合 A"
        Me.Chk_cal_kzuhea.UseVisualStyleBackColor = True
        '
        'Chk_cal_killsn
        '
        Me.Chk_cal_killsn.AutoSize = True
        Me.Chk_cal_killsn.BackgroundImage = CType(resources.GetObject("Chk_cal_killsn.BackgroundImage"), System.Drawing.Image)
        Me.Chk_cal_killsn.ForeColor = System.Drawing.Color.Black
        Me.Chk_cal_killsn.Location = New System.Drawing.Point(106, 75)
        Me.Chk_cal_killsn.Name = "Chk_cal_killsn"
        Me.Chk_cal_killsn.Size = New System.Drawing.Size(72, 16)
        Me.Chk_cal_killsn.TabIndex = 169
        Me.Chk_cal_killsn.Text = "本期杀号"
        Me.Chk_cal_killsn.UseVisualStyleBackColor = True
        '
        'Chk_cal_comwei
        '
        Me.Chk_cal_comwei.AutoSize = True
        Me.Chk_cal_comwei.BackgroundImage = CType(resources.GetObject("Chk_cal_comwei.BackgroundImage"), System.Drawing.Image)
        Me.Chk_cal_comwei.ForeColor = System.Drawing.Color.Black
        Me.Chk_cal_comwei.Location = New System.Drawing.Point(106, 25)
        Me.Chk_cal_comwei.Name = "Chk_cal_comwei"
        Me.Chk_cal_comwei.Size = New System.Drawing.Size(72, 16)
        Me.Chk_cal_comwei.TabIndex = 168
        Me.Chk_cal_comwei.Text = "本期出尾"
        Me.Chk_cal_comwei.UseVisualStyleBackColor = True
        '
        'Chk_cal_24ca
        '
        Me.Chk_cal_24ca.AutoSize = True
        Me.Chk_cal_24ca.BackgroundImage = CType(resources.GetObject("Chk_cal_24ca.BackgroundImage"), System.Drawing.Image)
        Me.Chk_cal_24ca.ForeColor = System.Drawing.Color.Black
        Me.Chk_cal_24ca.Location = New System.Drawing.Point(10, 327)
        Me.Chk_cal_24ca.Name = "Chk_cal_24ca"
        Me.Chk_cal_24ca.Size = New System.Drawing.Size(78, 16)
        Me.Chk_cal_24ca.TabIndex = 167
        Me.Chk_cal_24ca.Text = "杀二/四差"
        Me.Chk_cal_24ca.UseVisualStyleBackColor = True
        '
        'Chk_cal_swh
        '
        Me.Chk_cal_swh.AutoSize = True
        Me.Chk_cal_swh.BackgroundImage = CType(resources.GetObject("Chk_cal_swh.BackgroundImage"), System.Drawing.Image)
        Me.Chk_cal_swh.ForeColor = System.Drawing.Color.Black
        Me.Chk_cal_swh.Location = New System.Drawing.Point(10, 266)
        Me.Chk_cal_swh.Name = "Chk_cal_swh"
        Me.Chk_cal_swh.Size = New System.Drawing.Size(78, 16)
        Me.Chk_cal_swh.TabIndex = 166
        Me.Chk_cal_swh.Text = "杀首/尾合"
        Me.Chk_cal_swh.UseVisualStyleBackColor = True
        '
        'Chk_cal_hewei
        '
        Me.Chk_cal_hewei.AutoSize = True
        Me.Chk_cal_hewei.BackgroundImage = CType(resources.GetObject("Chk_cal_hewei.BackgroundImage"), System.Drawing.Image)
        Me.Chk_cal_hewei.ForeColor = System.Drawing.Color.Black
        Me.Chk_cal_hewei.Location = New System.Drawing.Point(10, 205)
        Me.Chk_cal_hewei.Name = "Chk_cal_hewei"
        Me.Chk_cal_hewei.Size = New System.Drawing.Size(72, 16)
        Me.Chk_cal_hewei.TabIndex = 165
        Me.Chk_cal_hewei.Text = "杀和值尾"
        Me.Chk_cal_hewei.UseVisualStyleBackColor = True
        '
        'Chk_cal_end
        '
        Me.Chk_cal_end.AutoSize = True
        Me.Chk_cal_end.BackgroundImage = CType(resources.GetObject("Chk_cal_end.BackgroundImage"), System.Drawing.Image)
        Me.Chk_cal_end.ForeColor = System.Drawing.Color.Black
        Me.Chk_cal_end.Location = New System.Drawing.Point(10, 144)
        Me.Chk_cal_end.Name = "Chk_cal_end"
        Me.Chk_cal_end.Size = New System.Drawing.Size(72, 16)
        Me.Chk_cal_end.TabIndex = 164
        Me.Chk_cal_end.Text = "尾位不出"
        Me.Chk_cal_end.UseVisualStyleBackColor = True
        '
        'Chk_cal_mod
        '
        Me.Chk_cal_mod.AutoSize = True
        Me.Chk_cal_mod.BackgroundImage = CType(resources.GetObject("Chk_cal_mod.BackgroundImage"), System.Drawing.Image)
        Me.Chk_cal_mod.ForeColor = System.Drawing.Color.Black
        Me.Chk_cal_mod.Location = New System.Drawing.Point(10, 83)
        Me.Chk_cal_mod.Name = "Chk_cal_mod"
        Me.Chk_cal_mod.Size = New System.Drawing.Size(72, 16)
        Me.Chk_cal_mod.TabIndex = 163
        Me.Chk_cal_mod.Text = "中位不出"
        Me.Chk_cal_mod.UseVisualStyleBackColor = True
        '
        'Chk_cal_first
        '
        Me.Chk_cal_first.AutoSize = True
        Me.Chk_cal_first.BackgroundImage = CType(resources.GetObject("Chk_cal_first.BackgroundImage"), System.Drawing.Image)
        Me.Chk_cal_first.ForeColor = System.Drawing.Color.Black
        Me.Chk_cal_first.Location = New System.Drawing.Point(10, 22)
        Me.Chk_cal_first.Name = "Chk_cal_first"
        Me.Chk_cal_first.Size = New System.Drawing.Size(72, 16)
        Me.Chk_cal_first.TabIndex = 162
        Me.Chk_cal_first.Text = "首位不出"
        Me.Chk_cal_first.UseVisualStyleBackColor = True
        '
        'Pbx_kzuhe_a1
        '
        Me.Pbx_kzuhe_a1.BackgroundImage = CType(resources.GetObject("Pbx_kzuhe_a1.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_kzuhe_a1.Enabled = False
        Me.Pbx_kzuhe_a1.Location = New System.Drawing.Point(195, 120)
        Me.Pbx_kzuhe_a1.Name = "Pbx_kzuhe_a1"
        Me.Pbx_kzuhe_a1.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_kzuhe_a1.TabIndex = 1
        Me.Pbx_kzuhe_a1.TabStop = False
        Me.Pbx_kzuhe_a1.Visible = False
        '
        'Pbx_kzuhe_a2
        '
        Me.Pbx_kzuhe_a2.BackgroundImage = CType(resources.GetObject("Pbx_kzuhe_a2.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_kzuhe_a2.Enabled = False
        Me.Pbx_kzuhe_a2.Location = New System.Drawing.Point(228, 120)
        Me.Pbx_kzuhe_a2.Name = "Pbx_kzuhe_a2"
        Me.Pbx_kzuhe_a2.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_kzuhe_a2.TabIndex = 1
        Me.Pbx_kzuhe_a2.TabStop = False
        Me.Pbx_kzuhe_a2.Visible = False
        '
        'Pbx_kzuhe_b1
        '
        Me.Pbx_kzuhe_b1.BackgroundImage = CType(resources.GetObject("Pbx_kzuhe_b1.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_kzuhe_b1.Enabled = False
        Me.Pbx_kzuhe_b1.Location = New System.Drawing.Point(195, 170)
        Me.Pbx_kzuhe_b1.Name = "Pbx_kzuhe_b1"
        Me.Pbx_kzuhe_b1.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_kzuhe_b1.TabIndex = 1
        Me.Pbx_kzuhe_b1.TabStop = False
        Me.Pbx_kzuhe_b1.Visible = False
        '
        'Pbx_kzuhe_c1
        '
        Me.Pbx_kzuhe_c1.BackgroundImage = CType(resources.GetObject("Pbx_kzuhe_c1.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_kzuhe_c1.Enabled = False
        Me.Pbx_kzuhe_c1.Location = New System.Drawing.Point(195, 220)
        Me.Pbx_kzuhe_c1.Name = "Pbx_kzuhe_c1"
        Me.Pbx_kzuhe_c1.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_kzuhe_c1.TabIndex = 1
        Me.Pbx_kzuhe_c1.TabStop = False
        Me.Pbx_kzuhe_c1.Visible = False
        '
        'per08
        '
        Me.per08.AutoSize = True
        Me.per08.BackColor = System.Drawing.Color.FromArgb(236, 233, 216)
        Me.per08.Enabled = False
        Me.per08.ForeColor = System.Drawing.Color.DarkGray
        Me.per08.Location = New System.Drawing.Point(111, 93)
        Me.per08.Name = "per08"
        Me.per08.Size = New System.Drawing.Size(71, 12)
        Me.per08.TabIndex = 109
        Me.per08.Text = "【0-1/78%】"
        Me.per08.Visible = False
        '
        'per12
        '
        Me.per12.AutoSize = True
        Me.per12.BackColor = System.Drawing.Color.FromArgb(236, 233, 216)
        Me.per12.Enabled = False
        Me.per12.ForeColor = System.Drawing.Color.DarkGray
        Me.per12.Location = New System.Drawing.Point(111, 243)
        Me.per12.Name = "per12"
        Me.per12.Size = New System.Drawing.Size(71, 12)
        Me.per12.TabIndex = 109
        Me.per12.Text = "【0-1/95%】"
        Me.per12.Visible = False
        '
        'per11
        '
        Me.per11.AutoSize = True
        Me.per11.BackColor = System.Drawing.Color.FromArgb(236, 233, 216)
        Me.per11.Enabled = False
        Me.per11.ForeColor = System.Drawing.Color.DarkGray
        Me.per11.Location = New System.Drawing.Point(111, 193)
        Me.per11.Name = "per11"
        Me.per11.Size = New System.Drawing.Size(71, 12)
        Me.per11.TabIndex = 109
        Me.per11.Text = "【0-1/95%】"
        Me.per11.Visible = False
        '
        'per10
        '
        Me.per10.AutoSize = True
        Me.per10.BackColor = System.Drawing.Color.FromArgb(236, 233, 216)
        Me.per10.Enabled = False
        Me.per10.ForeColor = System.Drawing.Color.DarkGray
        Me.per10.Location = New System.Drawing.Point(111, 143)
        Me.per10.Name = "per10"
        Me.per10.Size = New System.Drawing.Size(71, 12)
        Me.per10.TabIndex = 109
        Me.per10.Text = "【0-1/95%】"
        Me.per10.Visible = False
        '
        'Pbx_kzuhe_b2
        '
        Me.Pbx_kzuhe_b2.BackgroundImage = CType(resources.GetObject("Pbx_kzuhe_b2.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_kzuhe_b2.Enabled = False
        Me.Pbx_kzuhe_b2.Location = New System.Drawing.Point(228, 170)
        Me.Pbx_kzuhe_b2.Name = "Pbx_kzuhe_b2"
        Me.Pbx_kzuhe_b2.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_kzuhe_b2.TabIndex = 1
        Me.Pbx_kzuhe_b2.TabStop = False
        Me.Pbx_kzuhe_b2.Visible = False
        '
        'Pbx_kzuhe_c2
        '
        Me.Pbx_kzuhe_c2.BackgroundImage = CType(resources.GetObject("Pbx_kzuhe_c2.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_kzuhe_c2.Enabled = False
        Me.Pbx_kzuhe_c2.Location = New System.Drawing.Point(228, 220)
        Me.Pbx_kzuhe_c2.Name = "Pbx_kzuhe_c2"
        Me.Pbx_kzuhe_c2.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_kzuhe_c2.TabIndex = 1
        Me.Pbx_kzuhe_c2.TabStop = False
        Me.Pbx_kzuhe_c2.Visible = False
        '
        'per07
        '
        Me.per07.AutoSize = True
        Me.per07.BackColor = System.Drawing.Color.FromArgb(236, 233, 216)
        Me.per07.Enabled = False
        Me.per07.ForeColor = System.Drawing.Color.DarkGray
        Me.per07.Location = New System.Drawing.Point(111, 43)
        Me.per07.Name = "per07"
        Me.per07.Size = New System.Drawing.Size(71, 12)
        Me.per07.TabIndex = 109
        Me.per07.Text = "【1-3/93%】"
        Me.per07.Visible = False
        '
        'sn10
        '
        Me.sn10.AutoSize = True
        Me.sn10.BackColor = System.Drawing.Color.FromArgb(236, 233, 216)
        Me.sn10.ForeColor = System.Drawing.Color.DarkGray
        Me.sn10.Location = New System.Drawing.Point(248, 367)
        Me.sn10.Name = "sn10"
        Me.sn10.Size = New System.Drawing.Size(17, 12)
        Me.sn10.TabIndex = 116
        Me.sn10.Text = "10"
        Me.sn10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sn9
        '
        Me.sn9.AutoSize = True
        Me.sn9.BackColor = System.Drawing.Color.FromArgb(236, 233, 216)
        Me.sn9.ForeColor = System.Drawing.Color.DarkGray
        Me.sn9.Location = New System.Drawing.Point(218, 367)
        Me.sn9.Name = "sn9"
        Me.sn9.Size = New System.Drawing.Size(11, 12)
        Me.sn9.TabIndex = 117
        Me.sn9.Text = "9"
        Me.sn9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sn8
        '
        Me.sn8.AutoSize = True
        Me.sn8.BackColor = System.Drawing.Color.FromArgb(236, 233, 216)
        Me.sn8.ForeColor = System.Drawing.Color.DarkGray
        Me.sn8.Location = New System.Drawing.Point(187, 367)
        Me.sn8.Name = "sn8"
        Me.sn8.Size = New System.Drawing.Size(11, 12)
        Me.sn8.TabIndex = 118
        Me.sn8.Text = "8"
        Me.sn8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sn7
        '
        Me.sn7.AutoSize = True
        Me.sn7.BackColor = System.Drawing.Color.FromArgb(236, 233, 216)
        Me.sn7.ForeColor = System.Drawing.Color.DarkGray
        Me.sn7.Location = New System.Drawing.Point(155, 367)
        Me.sn7.Name = "sn7"
        Me.sn7.Size = New System.Drawing.Size(11, 12)
        Me.sn7.TabIndex = 115
        Me.sn7.Text = "7"
        Me.sn7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sn6
        '
        Me.sn6.AutoSize = True
        Me.sn6.BackColor = System.Drawing.Color.FromArgb(236, 233, 216)
        Me.sn6.ForeColor = System.Drawing.Color.DarkGray
        Me.sn6.Location = New System.Drawing.Point(124, 367)
        Me.sn6.Name = "sn6"
        Me.sn6.Size = New System.Drawing.Size(11, 12)
        Me.sn6.TabIndex = 114
        Me.sn6.Text = "6"
        Me.sn6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sn5
        '
        Me.sn5.AutoSize = True
        Me.sn5.BackColor = System.Drawing.Color.FromArgb(236, 233, 216)
        Me.sn5.ForeColor = System.Drawing.Color.DarkGray
        Me.sn5.Location = New System.Drawing.Point(252, 316)
        Me.sn5.Name = "sn5"
        Me.sn5.Size = New System.Drawing.Size(11, 12)
        Me.sn5.TabIndex = 110
        Me.sn5.Text = "5"
        Me.sn5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sn4
        '
        Me.sn4.AutoSize = True
        Me.sn4.BackColor = System.Drawing.Color.FromArgb(236, 233, 216)
        Me.sn4.ForeColor = System.Drawing.Color.DarkGray
        Me.sn4.Location = New System.Drawing.Point(220, 316)
        Me.sn4.Name = "sn4"
        Me.sn4.Size = New System.Drawing.Size(11, 12)
        Me.sn4.TabIndex = 109
        Me.sn4.Text = "4"
        Me.sn4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pbx_k24cha
        '
        Me.Pbx_k24cha.BackgroundImage = CType(resources.GetObject("Pbx_k24cha.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_k24cha.Enabled = False
        Me.Pbx_k24cha.Location = New System.Drawing.Point(59, 350)
        Me.Pbx_k24cha.Name = "Pbx_k24cha"
        Me.Pbx_k24cha.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_k24cha.TabIndex = 1
        Me.Pbx_k24cha.TabStop = False
        Me.Pbx_k24cha.Visible = False
        '
        'sn3
        '
        Me.sn3.AutoSize = True
        Me.sn3.BackColor = System.Drawing.Color.FromArgb(236, 233, 216)
        Me.sn3.ForeColor = System.Drawing.Color.DarkGray
        Me.sn3.Location = New System.Drawing.Point(188, 316)
        Me.sn3.Name = "sn3"
        Me.sn3.Size = New System.Drawing.Size(11, 12)
        Me.sn3.TabIndex = 112
        Me.sn3.Text = "3"
        Me.sn3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sn2
        '
        Me.sn2.AutoSize = True
        Me.sn2.BackColor = System.Drawing.Color.FromArgb(236, 233, 216)
        Me.sn2.ForeColor = System.Drawing.Color.DarkGray
        Me.sn2.Location = New System.Drawing.Point(156, 316)
        Me.sn2.Name = "sn2"
        Me.sn2.Size = New System.Drawing.Size(11, 12)
        Me.sn2.TabIndex = 111
        Me.sn2.Text = "2"
        Me.sn2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sn1
        '
        Me.sn1.AutoSize = True
        Me.sn1.BackColor = System.Drawing.Color.FromArgb(236, 233, 216)
        Me.sn1.ForeColor = System.Drawing.Color.DarkGray
        Me.sn1.Location = New System.Drawing.Point(124, 316)
        Me.sn1.Name = "sn1"
        Me.sn1.Size = New System.Drawing.Size(11, 12)
        Me.sn1.TabIndex = 113
        Me.sn1.Text = "1"
        Me.sn1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pbx_kswh
        '
        Me.Pbx_kswh.BackgroundImage = CType(resources.GetObject("Pbx_kswh.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_kswh.Enabled = False
        Me.Pbx_kswh.Location = New System.Drawing.Point(59, 289)
        Me.Pbx_kswh.Name = "Pbx_kswh"
        Me.Pbx_kswh.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_kswh.TabIndex = 1
        Me.Pbx_kswh.TabStop = False
        Me.Pbx_kswh.Visible = False
        '
        'Pbx_kmiddle
        '
        Me.Pbx_kmiddle.BackgroundImage = CType(resources.GetObject("Pbx_kmiddle.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_kmiddle.Enabled = False
        Me.Pbx_kmiddle.Location = New System.Drawing.Point(59, 106)
        Me.Pbx_kmiddle.Name = "Pbx_kmiddle"
        Me.Pbx_kmiddle.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_kmiddle.TabIndex = 1
        Me.Pbx_kmiddle.TabStop = False
        Me.Pbx_kmiddle.Visible = False
        '
        'Pbxk_khewei
        '
        Me.Pbxk_khewei.BackgroundImage = CType(resources.GetObject("Pbxk_khewei.BackgroundImage"), System.Drawing.Image)
        Me.Pbxk_khewei.Enabled = False
        Me.Pbxk_khewei.Location = New System.Drawing.Point(59, 228)
        Me.Pbxk_khewei.Name = "Pbxk_khewei"
        Me.Pbxk_khewei.Size = New System.Drawing.Size(26, 26)
        Me.Pbxk_khewei.TabIndex = 1
        Me.Pbxk_khewei.TabStop = False
        Me.Pbxk_khewei.Visible = False
        '
        'Pbx_go6
        '
        Me.Pbx_go6.BackgroundImage = CType(resources.GetObject("Pbx_go6.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_go6.Enabled = False
        Me.Pbx_go6.Location = New System.Drawing.Point(116, 337)
        Me.Pbx_go6.Name = "Pbx_go6"
        Me.Pbx_go6.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_go6.TabIndex = 1
        Me.Pbx_go6.TabStop = False
        Me.Pbx_go6.Visible = False
        '
        'Pbx_go9
        '
        Me.Pbx_go9.BackgroundImage = CType(resources.GetObject("Pbx_go9.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_go9.Enabled = False
        Me.Pbx_go9.Location = New System.Drawing.Point(212, 337)
        Me.Pbx_go9.Name = "Pbx_go9"
        Me.Pbx_go9.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_go9.TabIndex = 1
        Me.Pbx_go9.TabStop = False
        Me.Pbx_go9.Visible = False
        '
        'Pbx_go4
        '
        Me.Pbx_go4.BackgroundImage = CType(resources.GetObject("Pbx_go4.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_go4.Enabled = False
        Me.Pbx_go4.Location = New System.Drawing.Point(212, 286)
        Me.Pbx_go4.Name = "Pbx_go4"
        Me.Pbx_go4.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_go4.TabIndex = 1
        Me.Pbx_go4.TabStop = False
        Me.Pbx_go4.Visible = False
        '
        'Pbx_go7
        '
        Me.Pbx_go7.BackgroundImage = CType(resources.GetObject("Pbx_go7.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_go7.Enabled = False
        Me.Pbx_go7.Location = New System.Drawing.Point(148, 337)
        Me.Pbx_go7.Name = "Pbx_go7"
        Me.Pbx_go7.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_go7.TabIndex = 1
        Me.Pbx_go7.TabStop = False
        Me.Pbx_go7.Visible = False
        '
        'Pbx_go2
        '
        Me.Pbx_go2.BackgroundImage = CType(resources.GetObject("Pbx_go2.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_go2.Enabled = False
        Me.Pbx_go2.Location = New System.Drawing.Point(148, 286)
        Me.Pbx_go2.Name = "Pbx_go2"
        Me.Pbx_go2.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_go2.TabIndex = 1
        Me.Pbx_go2.TabStop = False
        Me.Pbx_go2.Visible = False
        '
        'Pbx_killc
        '
        Me.Pbx_killc.BackgroundImage = CType(resources.GetObject("Pbx_killc.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_killc.Enabled = False
        Me.Pbx_killc.Location = New System.Drawing.Point(244, 70)
        Me.Pbx_killc.Name = "Pbx_killc"
        Me.Pbx_killc.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_killc.TabIndex = 1
        Me.Pbx_killc.TabStop = False
        Me.Pbx_killc.Visible = False
        '
        'Pbx_killb
        '
        Me.Pbx_killb.BackgroundImage = CType(resources.GetObject("Pbx_killb.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_killb.Enabled = False
        Me.Pbx_killb.Location = New System.Drawing.Point(215, 70)
        Me.Pbx_killb.Name = "Pbx_killb"
        Me.Pbx_killb.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_killb.TabIndex = 1
        Me.Pbx_killb.TabStop = False
        Me.Pbx_killb.Visible = False
        '
        'Pbx_go10
        '
        Me.Pbx_go10.BackgroundImage = CType(resources.GetObject("Pbx_go10.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_go10.Enabled = False
        Me.Pbx_go10.Location = New System.Drawing.Point(244, 337)
        Me.Pbx_go10.Name = "Pbx_go10"
        Me.Pbx_go10.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_go10.TabIndex = 1
        Me.Pbx_go10.TabStop = False
        Me.Pbx_go10.Visible = False
        '
        'Pbx_go8
        '
        Me.Pbx_go8.BackgroundImage = CType(resources.GetObject("Pbx_go8.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_go8.Enabled = False
        Me.Pbx_go8.Location = New System.Drawing.Point(180, 337)
        Me.Pbx_go8.Name = "Pbx_go8"
        Me.Pbx_go8.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_go8.TabIndex = 1
        Me.Pbx_go8.TabStop = False
        Me.Pbx_go8.Visible = False
        '
        'Pbx_go5
        '
        Me.Pbx_go5.BackgroundImage = CType(resources.GetObject("Pbx_go5.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_go5.Enabled = False
        Me.Pbx_go5.Location = New System.Drawing.Point(244, 286)
        Me.Pbx_go5.Name = "Pbx_go5"
        Me.Pbx_go5.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_go5.TabIndex = 1
        Me.Pbx_go5.TabStop = False
        Me.Pbx_go5.Visible = False
        '
        'Pbx_go3
        '
        Me.Pbx_go3.BackgroundImage = CType(resources.GetObject("Pbx_go3.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_go3.Enabled = False
        Me.Pbx_go3.Location = New System.Drawing.Point(180, 286)
        Me.Pbx_go3.Name = "Pbx_go3"
        Me.Pbx_go3.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_go3.TabIndex = 1
        Me.Pbx_go3.TabStop = False
        Me.Pbx_go3.Visible = False
        '
        'Pbx_go1
        '
        Me.Pbx_go1.BackgroundImage = CType(resources.GetObject("Pbx_go1.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_go1.Enabled = False
        Me.Pbx_go1.Location = New System.Drawing.Point(116, 286)
        Me.Pbx_go1.Name = "Pbx_go1"
        Me.Pbx_go1.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_go1.TabIndex = 1
        Me.Pbx_go1.TabStop = False
        Me.Pbx_go1.Visible = False
        '
        'Pbx_killa
        '
        Me.Pbx_killa.BackgroundImage = CType(resources.GetObject("Pbx_killa.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_killa.Enabled = False
        Me.Pbx_killa.Location = New System.Drawing.Point(186, 70)
        Me.Pbx_killa.Name = "Pbx_killa"
        Me.Pbx_killa.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_killa.TabIndex = 1
        Me.Pbx_killa.TabStop = False
        Me.Pbx_killa.Visible = False
        '
        'Pbx_kend
        '
        Me.Pbx_kend.BackgroundImage = CType(resources.GetObject("Pbx_kend.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_kend.Enabled = False
        Me.Pbx_kend.Location = New System.Drawing.Point(59, 167)
        Me.Pbx_kend.Name = "Pbx_kend"
        Me.Pbx_kend.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_kend.TabIndex = 1
        Me.Pbx_kend.TabStop = False
        Me.Pbx_kend.Visible = False
        '
        'Pbx_cw3
        '
        Me.Pbx_cw3.BackgroundImage = CType(resources.GetObject("Pbx_cw3.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_cw3.Enabled = False
        Me.Pbx_cw3.Location = New System.Drawing.Point(244, 20)
        Me.Pbx_cw3.Name = "Pbx_cw3"
        Me.Pbx_cw3.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_cw3.TabIndex = 1
        Me.Pbx_cw3.TabStop = False
        Me.Pbx_cw3.Visible = False
        '
        'Pbx_cw2
        '
        Me.Pbx_cw2.BackgroundImage = CType(resources.GetObject("Pbx_cw2.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_cw2.Enabled = False
        Me.Pbx_cw2.Location = New System.Drawing.Point(215, 20)
        Me.Pbx_cw2.Name = "Pbx_cw2"
        Me.Pbx_cw2.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_cw2.TabIndex = 1
        Me.Pbx_cw2.TabStop = False
        Me.Pbx_cw2.Visible = False
        '
        'Pbx_cw1
        '
        Me.Pbx_cw1.BackgroundImage = CType(resources.GetObject("Pbx_cw1.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_cw1.Enabled = False
        Me.Pbx_cw1.Location = New System.Drawing.Point(186, 20)
        Me.Pbx_cw1.Name = "Pbx_cw1"
        Me.Pbx_cw1.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_cw1.TabIndex = 1
        Me.Pbx_cw1.TabStop = False
        Me.Pbx_cw1.Visible = False
        '
        'Pbx_kfirst
        '
        Me.Pbx_kfirst.BackgroundImage = CType(resources.GetObject("Pbx_kfirst.BackgroundImage"), System.Drawing.Image)
        Me.Pbx_kfirst.Enabled = False
        Me.Pbx_kfirst.Location = New System.Drawing.Point(59, 45)
        Me.Pbx_kfirst.Name = "Pbx_kfirst"
        Me.Pbx_kfirst.Size = New System.Drawing.Size(26, 26)
        Me.Pbx_kfirst.TabIndex = 1
        Me.Pbx_kfirst.TabStop = False
        Me.Pbx_kfirst.Visible = False
        '
        'per05
        '
        Me.per05.AutoSize = True
        Me.per05.BackColor = System.Drawing.Color.FromArgb(236, 233, 216)
        Me.per05.Enabled = False
        Me.per05.ForeColor = System.Drawing.Color.DarkGray
        Me.per05.Location = New System.Drawing.Point(14, 296)
        Me.per05.Name = "per05"
        Me.per05.Size = New System.Drawing.Size(47, 12)
        Me.per05.TabIndex = 109
        Me.per05.Text = "【91%】"
        Me.per05.Visible = False
        '
        'per03
        '
        Me.per03.AutoSize = True
        Me.per03.BackColor = System.Drawing.Color.FromArgb(236, 233, 216)
        Me.per03.Enabled = False
        Me.per03.ForeColor = System.Drawing.Color.DarkGray
        Me.per03.Location = New System.Drawing.Point(14, 174)
        Me.per03.Name = "per03"
        Me.per03.Size = New System.Drawing.Size(47, 12)
        Me.per03.TabIndex = 109
        Me.per03.Text = "【88%】"
        Me.per03.Visible = False
        '
        'per02
        '
        Me.per02.AutoSize = True
        Me.per02.BackColor = System.Drawing.Color.FromArgb(236, 233, 216)
        Me.per02.Enabled = False
        Me.per02.ForeColor = System.Drawing.Color.DarkGray
        Me.per02.Location = New System.Drawing.Point(14, 113)
        Me.per02.Name = "per02"
        Me.per02.Size = New System.Drawing.Size(47, 12)
        Me.per02.TabIndex = 109
        Me.per02.Text = "【92%】"
        Me.per02.Visible = False
        '
        'per01
        '
        Me.per01.AutoSize = True
        Me.per01.BackColor = System.Drawing.Color.FromArgb(236, 233, 216)
        Me.per01.Enabled = False
        Me.per01.ForeColor = System.Drawing.Color.DarkGray
        Me.per01.Location = New System.Drawing.Point(14, 52)
        Me.per01.Name = "per01"
        Me.per01.Size = New System.Drawing.Size(47, 12)
        Me.per01.TabIndex = 109
        Me.per01.Text = "【86%】"
        Me.per01.Visible = False
        '
        'per04
        '
        Me.per04.AutoSize = True
        Me.per04.BackColor = System.Drawing.Color.FromArgb(236, 233, 216)
        Me.per04.Enabled = False
        Me.per04.ForeColor = System.Drawing.Color.DarkGray
        Me.per04.Location = New System.Drawing.Point(14, 235)
        Me.per04.Name = "per04"
        Me.per04.Size = New System.Drawing.Size(47, 12)
        Me.per04.TabIndex = 109
        Me.per04.Text = "【92%】"
        Me.per04.Visible = False
        '
        'per06
        '
        Me.per06.AutoSize = True
        Me.per06.BackColor = System.Drawing.Color.FromArgb(236, 233, 216)
        Me.per06.Enabled = False
        Me.per06.ForeColor = System.Drawing.Color.DarkGray
        Me.per06.Location = New System.Drawing.Point(14, 357)
        Me.per06.Name = "per06"
        Me.per06.Size = New System.Drawing.Size(47, 12)
        Me.per06.TabIndex = 109
        Me.per06.Text = "【93%】"
        Me.per06.Visible = False
        '
        'per09
        '
        Me.per09.AutoSize = True
        Me.per09.BackColor = System.Drawing.Color.FromArgb(236, 233, 216)
        Me.per09.Enabled = False
        Me.per09.ForeColor = System.Drawing.Color.DarkGray
        Me.per09.Location = New System.Drawing.Point(179, 265)
        Me.per09.Name = "per09"
        Me.per09.Size = New System.Drawing.Size(71, 12)
        Me.per09.TabIndex = 109
        Me.per09.Text = "【2-4/92%】"
        Me.per09.Visible = False
        '
        'Chk_cal_com24
        '
        Me.Chk_cal_com24.AutoSize = True
        Me.Chk_cal_com24.BackgroundImage = CType(resources.GetObject("Chk_cal_com24.BackgroundImage"), System.Drawing.Image)
        Me.Chk_cal_com24.ForeColor = System.Drawing.Color.Black
        Me.Chk_cal_com24.Location = New System.Drawing.Point(106, 264)
        Me.Chk_cal_com24.Name = "Chk_cal_com24"
        Me.Chk_cal_com24.Size = New System.Drawing.Size(72, 16)
        Me.Chk_cal_com24.TabIndex = 173
        Me.Chk_cal_com24.Text = "本期出号"
        Me.Chk_cal_com24.UseVisualStyleBackColor = True
        '
        'Chk_cal_kzuhec
        '
        Me.Chk_cal_kzuhec.AutoSize = True
        Me.Chk_cal_kzuhec.BackgroundImage = CType(resources.GetObject("Chk_cal_kzuhec.BackgroundImage"), System.Drawing.Image)
        Me.Chk_cal_kzuhec.ForeColor = System.Drawing.Color.Black
        Me.Chk_cal_kzuhec.Location = New System.Drawing.Point(106, 225)
        Me.Chk_cal_kzuhec.Name = "Chk_cal_kzuhec"
        Me.Chk_cal_kzuhec.Size = New System.Drawing.Size(84, 16)
        Me.Chk_cal_kzuhec.TabIndex = 172
        Me.Chk_cal_kzuhec.Text = "不出组合 C"
        Me.Chk_cal_kzuhec.UseVisualStyleBackColor = True
        '
        'Chk_cal_kzuheb
        '
        Me.Chk_cal_kzuheb.AutoSize = True
        Me.Chk_cal_kzuheb.BackgroundImage = CType(resources.GetObject("Chk_cal_kzuheb.BackgroundImage"), System.Drawing.Image)
        Me.Chk_cal_kzuheb.ForeColor = System.Drawing.Color.Black
        Me.Chk_cal_kzuheb.Location = New System.Drawing.Point(106, 175)
        Me.Chk_cal_kzuheb.Name = "Chk_cal_kzuheb"
        Me.Chk_cal_kzuheb.Size = New System.Drawing.Size(84, 16)
        Me.Chk_cal_kzuheb.TabIndex = 171
        Me.Chk_cal_kzuheb.Text = "不出组合 B"
        Me.Chk_cal_kzuheb.UseVisualStyleBackColor = True
        '
        'Lb_reg1
        '
        Me.Lb_reg1.AutoSize = True
        Me.Lb_reg1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lb_reg1.ForeColor = System.Drawing.Color.DarkGray
        Me.Lb_reg1.Location = New System.Drawing.Point(503, 19)
        Me.Lb_reg1.Name = "Lb_reg1"
        Me.Lb_reg1.Size = New System.Drawing.Size(109, 14)
        Me.Lb_reg1.TabIndex = 119
        Me.Lb_reg1.Text = "隐藏项目 注册可见"
        Me.Lb_reg1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lb_reg1.Visible = False
        '
        'Dview
        '
        Me.Dview.AllowUserToAddRows = False
        Me.Dview.AllowUserToDeleteRows = False
        Me.Dview.AllowUserToResizeColumns = False
        Me.Dview.AllowUserToResizeRows = False
        Me.Dview.BackgroundColor = System.Drawing.Color.CornflowerBlue
        Me.Dview.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.Dview.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Dview.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.Dview.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.Dview.ColumnHeadersVisible = False
        Me.Dview.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.x1, Me.x2, Me.x3, Me.x4, Me.x5, Me.del_zhonghe})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ActiveCaption
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dview.DefaultCellStyle = DataGridViewCellStyle2
        Me.Dview.Location = New System.Drawing.Point(17, 364)
        Me.Dview.Name = "Dview"
        Me.Dview.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Dview.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.Dview.RowHeadersVisible = False
        Me.Dview.RowHeadersWidth = 10
        Me.Dview.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.Dview.RowTemplate.Height = 23
        Me.Dview.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Dview.Size = New System.Drawing.Size(18, 12)
        Me.Dview.TabIndex = 152
        Me.Dview.Visible = False
        '
        'DataGridViewTextBoxColumn1
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Red
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn1.HeaderText = "no."
        Me.DataGridViewTextBoxColumn1.MaxInputLength = 5
        Me.DataGridViewTextBoxColumn1.MinimumWidth = 35
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn1.Width = 35
        '
        'x1
        '
        Me.x1.HeaderText = "x1"
        Me.x1.MaxInputLength = 2
        Me.x1.MinimumWidth = 25
        Me.x1.Name = "x1"
        Me.x1.ReadOnly = True
        Me.x1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.x1.Width = 25
        '
        'x2
        '
        Me.x2.HeaderText = "x2"
        Me.x2.MaxInputLength = 2
        Me.x2.MinimumWidth = 25
        Me.x2.Name = "x2"
        Me.x2.ReadOnly = True
        Me.x2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.x2.Width = 25
        '
        'x3
        '
        Me.x3.HeaderText = "x3"
        Me.x3.MaxInputLength = 2
        Me.x3.MinimumWidth = 25
        Me.x3.Name = "x3"
        Me.x3.ReadOnly = True
        Me.x3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.x3.Width = 25
        '
        'x4
        '
        Me.x4.HeaderText = "x4"
        Me.x4.MaxInputLength = 2
        Me.x4.MinimumWidth = 25
        Me.x4.Name = "x4"
        Me.x4.ReadOnly = True
        Me.x4.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.x4.Width = 25
        '
        'x5
        '
        Me.x5.HeaderText = "x5"
        Me.x5.MaxInputLength = 2
        Me.x5.MinimumWidth = 25
        Me.x5.Name = "x5"
        Me.x5.ReadOnly = True
        Me.x5.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.x5.Width = 25
        '
        'del_zhonghe
        '
        Me.del_zhonghe.HeaderText = "rc"
        Me.del_zhonghe.MinimumWidth = 25
        Me.del_zhonghe.Name = "del_zhonghe"
        Me.del_zhonghe.ReadOnly = True
        Me.del_zhonghe.Width = 25
        '
        'lb_ad
        '
        Me.lb_ad.AutoSize = True
        Me.lb_ad.BackColor = System.Drawing.Color.FromArgb(203, 222, 240)
        Me.lb_ad.ForeColor = System.Drawing.Color.Black
        Me.lb_ad.Location = New System.Drawing.Point(639, 14)
        Me.lb_ad.Name = "lb_ad"
        Me.lb_ad.Size = New System.Drawing.Size(65, 24)
        Me.lb_ad.TabIndex = 110
        Me.lb_ad.Text = "高效但易用" & vbCrLf & "简单却神奇"
        '
        'Web1
        '
        Me.Web1.AllowNavigation = False
        Me.Web1.AllowWebBrowserDrop = False
        Me.Web1.Location = New System.Drawing.Point(514, 12)
        Me.Web1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.Web1.Name = "Web1"
        Me.Web1.ScrollBarsEnabled = False
        Me.Web1.Size = New System.Drawing.Size(20, 20)
        Me.Web1.TabIndex = 111
        Me.Web1.Url = New System.Uri("http://www.updates.example/softupdate/upremind/up_k225.htm", System.UriKind.Absolute)
        Me.Web1.Visible = False
        '
        'K225DataSet
        '
        Me.K225DataSet.DataSetName = "k225DataSet"
        Me.K225DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TbBindingSource
        '
        Me.TbBindingSource.DataMember = "tb"
        Me.TbBindingSource.DataSource = Me.K225DataSet
        '
        'TbTableAdapter
        '
        Me.TbTableAdapter.ClearBeforeFill = True
        '
        'Btn_dadi
        '
        Me.Btn_dadi.ForeColor = System.Drawing.Color.Red
        Me.Btn_dadi.Location = New System.Drawing.Point(658, 428)
        Me.Btn_dadi.Name = "Btn_dadi"
        Me.Btn_dadi.Size = New System.Drawing.Size(50, 25)
        Me.Btn_dadi.TabIndex = 153
        Me.Btn_dadi.Text = "大底"
        Me.Btn_dadi.UseVisualStyleBackColor = True
        '
        'lb_fsn
        '
        Me.lb_fsn.AutoSize = True
        Me.lb_fsn.BackColor = System.Drawing.Color.FromArgb(236, 233, 216)
        Me.lb_fsn.ForeColor = System.Drawing.Color.Black
        Me.lb_fsn.Location = New System.Drawing.Point(51, 155)
        Me.lb_fsn.Name = "lb_fsn"
        Me.lb_fsn.Size = New System.Drawing.Size(77, 12)
        Me.lb_fsn.TabIndex = 155
        Me.lb_fsn.Text = "≤首号范围≤"
        '
        'Lb_esn
        '
        Me.Lb_esn.AutoSize = True
        Me.Lb_esn.BackColor = System.Drawing.Color.FromArgb(236, 233, 216)
        Me.Lb_esn.ForeColor = System.Drawing.Color.Black
        Me.Lb_esn.Location = New System.Drawing.Point(51, 184)
        Me.Lb_esn.Name = "Lb_esn"
        Me.Lb_esn.Size = New System.Drawing.Size(77, 12)
        Me.Lb_esn.TabIndex = 155
        Me.Lb_esn.Text = "≤尾号范围≤"
        '
        'Cbx_fa
        '
        Me.Cbx_fa.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cbx_fa.FormattingEnabled = True
        Me.Cbx_fa.Items.AddRange(New Object() {"01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18"})
        Me.Cbx_fa.Location = New System.Drawing.Point(9, 151)
        Me.Cbx_fa.Name = "Cbx_fa"
        Me.Cbx_fa.Size = New System.Drawing.Size(35, 20)
        Me.Cbx_fa.TabIndex = 1
        '
        'Cbx_fb
        '
        Me.Cbx_fb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cbx_fb.FormattingEnabled = True
        Me.Cbx_fb.Items.AddRange(New Object() {"01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18"})
        Me.Cbx_fb.Location = New System.Drawing.Point(135, 151)
        Me.Cbx_fb.Name = "Cbx_fb"
        Me.Cbx_fb.Size = New System.Drawing.Size(35, 20)
        Me.Cbx_fb.TabIndex = 1
        '
        'Cbx_ea
        '
        Me.Cbx_ea.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cbx_ea.FormattingEnabled = True
        Me.Cbx_ea.Items.AddRange(New Object() {"05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22"})
        Me.Cbx_ea.Location = New System.Drawing.Point(9, 180)
        Me.Cbx_ea.Name = "Cbx_ea"
        Me.Cbx_ea.Size = New System.Drawing.Size(35, 20)
        Me.Cbx_ea.TabIndex = 1
        '
        'Cbx_eb
        '
        Me.Cbx_eb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cbx_eb.FormattingEnabled = True
        Me.Cbx_eb.Items.AddRange(New Object() {"05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22"})
        Me.Cbx_eb.Location = New System.Drawing.Point(135, 180)
        Me.Cbx_eb.Name = "Cbx_eb"
        Me.Cbx_eb.Size = New System.Drawing.Size(35, 20)
        Me.Cbx_eb.TabIndex = 1
        '
        'Tbx_num
        '
        Me.Tbx_num.BackColor = System.Drawing.Color.FromArgb(236, 233, 216)
        Me.Tbx_num.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Tbx_num.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Tbx_num.ForeColor = System.Drawing.Color.Red
        Me.Tbx_num.Location = New System.Drawing.Point(693, 61)
        Me.Tbx_num.MaxLength = 10000
        Me.Tbx_num.Name = "Tbx_num"
        Me.Tbx_num.ReadOnly = True
        Me.Tbx_num.Size = New System.Drawing.Size(40, 14)
        Me.Tbx_num.TabIndex = 156
        Me.Tbx_num.Text = "0"
        Me.Tbx_num.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(236, 233, 216)
        Me.Label5.Location = New System.Drawing.Point(672, 61)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(17, 12)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "共"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(236, 233, 216)
        Me.Label6.Location = New System.Drawing.Point(737, 61)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(17, 12)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "注"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btn_sv
        '
        Me.btn_sv.Enabled = False
        Me.btn_sv.Location = New System.Drawing.Point(717, 428)
        Me.btn_sv.Name = "btn_sv"
        Me.btn_sv.Size = New System.Drawing.Size(50, 25)
        Me.btn_sv.TabIndex = 153
        Me.btn_sv.Text = "保存"
        Me.btn_sv.UseVisualStyleBackColor = True
        '
        'SaveF1
        '
        Me.SaveF1.DefaultExt = "txt"
        Me.SaveF1.Filter = "txt files (*.txt)|*.txt|All files (*.*)|*.*"
        Me.SaveF1.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        Me.SaveF1.Title = "保存投注大底..."
        '
        'Lb_msg
        '
        Me.Lb_msg.AutoSize = True
        Me.Lb_msg.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Lb_msg.ForeColor = System.Drawing.Color.Red
        Me.Lb_msg.Location = New System.Drawing.Point(662, 377)
        Me.Lb_msg.Name = "Lb_msg"
        Me.Lb_msg.Size = New System.Drawing.Size(101, 12)
        Me.Lb_msg.TabIndex = 158
        Me.Lb_msg.Text = "计算中,请稍候..."
        Me.Lb_msg.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackgroundImage = CType(resources.GetObject("GroupBox1.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox1.Controls.Add(Me.Chk_22)
        Me.GroupBox1.Controls.Add(Me.Chk_21)
        Me.GroupBox1.Controls.Add(Me.Chk_20)
        Me.GroupBox1.Controls.Add(Me.Chk_19)
        Me.GroupBox1.Controls.Add(Me.Chk_18)
        Me.GroupBox1.Controls.Add(Me.Dview)
        Me.GroupBox1.Controls.Add(Me.Chk_17)
        Me.GroupBox1.Controls.Add(Me.Chk_13)
        Me.GroupBox1.Controls.Add(Me.Btn_default)
        Me.GroupBox1.Controls.Add(Me.Btn_cbxcln)
        Me.GroupBox1.Controls.Add(Me.Chk_09)
        Me.GroupBox1.Controls.Add(Me.Chk_04)
        Me.GroupBox1.Controls.Add(Me.Chk_03)
        Me.GroupBox1.Controls.Add(Me.Chk_02)
        Me.GroupBox1.Controls.Add(Me.Chk_16)
        Me.GroupBox1.Controls.Add(Me.Chk_12)
        Me.GroupBox1.Controls.Add(Me.Chk_08)
        Me.GroupBox1.Controls.Add(Me.lb_fsn)
        Me.GroupBox1.Controls.Add(Me.Cbx_fa)
        Me.GroupBox1.Controls.Add(Me.Chk_15)
        Me.GroupBox1.Controls.Add(Me.Lb_esn)
        Me.GroupBox1.Controls.Add(Me.Chk_11)
        Me.GroupBox1.Controls.Add(Me.Chk_07)
        Me.GroupBox1.Controls.Add(Me.Cbx_eb)
        Me.GroupBox1.Controls.Add(Me.Chk_14)
        Me.GroupBox1.Controls.Add(Me.Cbx_fb)
        Me.GroupBox1.Controls.Add(Me.Chk_10)
        Me.GroupBox1.Controls.Add(Me.Cbx_ea)
        Me.GroupBox1.Controls.Add(Me.Chk_06)
        Me.GroupBox1.Controls.Add(Me.Chk_05)
        Me.GroupBox1.Controls.Add(Me.Chk_01)
        Me.GroupBox1.Controls.Add(Me.Cbx_aca)
        Me.GroupBox1.Controls.Add(Me.Cbx_wa)
        Me.GroupBox1.Controls.Add(Me.Cbx_la)
        Me.GroupBox1.Controls.Add(Me.cbx_da)
        Me.GroupBox1.Controls.Add(Me.Cbx_ja)
        Me.GroupBox1.Controls.Add(Me.Cbx_acb)
        Me.GroupBox1.Controls.Add(Me.Cbx_wb)
        Me.GroupBox1.Controls.Add(Me.Cbx_lb)
        Me.GroupBox1.Controls.Add(Me.Cbx_db)
        Me.GroupBox1.Controls.Add(Me.cbx_jb)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.GroupBox1.Location = New System.Drawing.Point(461, 63)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(180, 390)
        Me.GroupBox1.TabIndex = 160
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "添加过滤条件"
        '
        'Chk_22
        '
        Me.Chk_22.AutoSize = True
        Me.Chk_22.BackgroundImage = CType(resources.GetObject("Chk_22.BackgroundImage"), System.Drawing.Image)
        Me.Chk_22.ForeColor = System.Drawing.Color.Black
        Me.Chk_22.Location = New System.Drawing.Point(132, 128)
        Me.Chk_22.Name = "Chk_22"
        Me.Chk_22.Size = New System.Drawing.Size(36, 16)
        Me.Chk_22.TabIndex = 156
        Me.Chk_22.Text = "22"
        Me.Chk_22.UseVisualStyleBackColor = True
        '
        'Chk_21
        '
        Me.Chk_21.AutoSize = True
        Me.Chk_21.BackgroundImage = CType(resources.GetObject("Chk_21.BackgroundImage"), System.Drawing.Image)
        Me.Chk_21.ForeColor = System.Drawing.Color.Black
        Me.Chk_21.Location = New System.Drawing.Point(94, 128)
        Me.Chk_21.Name = "Chk_21"
        Me.Chk_21.Size = New System.Drawing.Size(36, 16)
        Me.Chk_21.TabIndex = 156
        Me.Chk_21.Text = "21"
        Me.Chk_21.UseVisualStyleBackColor = True
        '
        'Chk_20
        '
        Me.Chk_20.AutoSize = True
        Me.Chk_20.BackgroundImage = CType(resources.GetObject("Chk_20.BackgroundImage"), System.Drawing.Image)
        Me.Chk_20.ForeColor = System.Drawing.Color.Black
        Me.Chk_20.Location = New System.Drawing.Point(56, 127)
        Me.Chk_20.Name = "Chk_20"
        Me.Chk_20.Size = New System.Drawing.Size(36, 16)
        Me.Chk_20.TabIndex = 156
        Me.Chk_20.Text = "20"
        Me.Chk_20.UseVisualStyleBackColor = True
        '
        'Chk_19
        '
        Me.Chk_19.AutoSize = True
        Me.Chk_19.BackgroundImage = CType(resources.GetObject("Chk_19.BackgroundImage"), System.Drawing.Image)
        Me.Chk_19.ForeColor = System.Drawing.Color.Black
        Me.Chk_19.Location = New System.Drawing.Point(18, 127)
        Me.Chk_19.Name = "Chk_19"
        Me.Chk_19.Size = New System.Drawing.Size(36, 16)
        Me.Chk_19.TabIndex = 156
        Me.Chk_19.Text = "19"
        Me.Chk_19.UseVisualStyleBackColor = True
        '
        'Chk_18
        '
        Me.Chk_18.AutoSize = True
        Me.Chk_18.BackgroundImage = CType(resources.GetObject("Chk_18.BackgroundImage"), System.Drawing.Image)
        Me.Chk_18.ForeColor = System.Drawing.Color.Black
        Me.Chk_18.Location = New System.Drawing.Point(132, 106)
        Me.Chk_18.Name = "Chk_18"
        Me.Chk_18.Size = New System.Drawing.Size(36, 16)
        Me.Chk_18.TabIndex = 156
        Me.Chk_18.Text = "18"
        Me.Chk_18.UseVisualStyleBackColor = True
        '
        'Chk_17
        '
        Me.Chk_17.AutoSize = True
        Me.Chk_17.BackgroundImage = CType(resources.GetObject("Chk_17.BackgroundImage"), System.Drawing.Image)
        Me.Chk_17.ForeColor = System.Drawing.Color.Black
        Me.Chk_17.Location = New System.Drawing.Point(94, 106)
        Me.Chk_17.Name = "Chk_17"
        Me.Chk_17.Size = New System.Drawing.Size(36, 16)
        Me.Chk_17.TabIndex = 156
        Me.Chk_17.Text = "17"
        Me.Chk_17.UseVisualStyleBackColor = True
        '
        'Chk_13
        '
        Me.Chk_13.AutoSize = True
        Me.Chk_13.BackgroundImage = CType(resources.GetObject("Chk_13.BackgroundImage"), System.Drawing.Image)
        Me.Chk_13.ForeColor = System.Drawing.Color.Black
        Me.Chk_13.Location = New System.Drawing.Point(94, 84)
        Me.Chk_13.Name = "Chk_13"
        Me.Chk_13.Size = New System.Drawing.Size(36, 16)
        Me.Chk_13.TabIndex = 156
        Me.Chk_13.Text = "13"
        Me.Chk_13.UseVisualStyleBackColor = True
        '
        'Btn_default
        '
        Me.Btn_default.ForeColor = System.Drawing.Color.Blue
        Me.Btn_default.Location = New System.Drawing.Point(41, 356)
        Me.Btn_default.Name = "Btn_default"
        Me.Btn_default.Size = New System.Drawing.Size(45, 24)
        Me.Btn_default.TabIndex = 153
        Me.Btn_default.Text = "推荐"
        Me.Btn_default.UseVisualStyleBackColor = True
        '
        'Btn_cbxcln
        '
        Me.Btn_cbxcln.Enabled = False
        Me.Btn_cbxcln.Location = New System.Drawing.Point(95, 356)
        Me.Btn_cbxcln.Name = "Btn_cbxcln"
        Me.Btn_cbxcln.Size = New System.Drawing.Size(45, 24)
        Me.Btn_cbxcln.TabIndex = 153
        Me.Btn_cbxcln.Text = "全清"
        Me.Btn_cbxcln.UseVisualStyleBackColor = True
        '
        'Chk_09
        '
        Me.Chk_09.AutoSize = True
        Me.Chk_09.BackgroundImage = CType(resources.GetObject("Chk_09.BackgroundImage"), System.Drawing.Image)
        Me.Chk_09.ForeColor = System.Drawing.Color.Black
        Me.Chk_09.Location = New System.Drawing.Point(94, 62)
        Me.Chk_09.Name = "Chk_09"
        Me.Chk_09.Size = New System.Drawing.Size(36, 16)
        Me.Chk_09.TabIndex = 156
        Me.Chk_09.Text = "09"
        Me.Chk_09.UseVisualStyleBackColor = True
        '
        'Chk_04
        '
        Me.Chk_04.AutoSize = True
        Me.Chk_04.BackgroundImage = CType(resources.GetObject("Chk_04.BackgroundImage"), System.Drawing.Image)
        Me.Chk_04.ForeColor = System.Drawing.Color.Black
        Me.Chk_04.Location = New System.Drawing.Point(56, 39)
        Me.Chk_04.Name = "Chk_04"
        Me.Chk_04.Size = New System.Drawing.Size(36, 16)
        Me.Chk_04.TabIndex = 156
        Me.Chk_04.Text = "04"
        Me.Chk_04.UseVisualStyleBackColor = True
        '
        'Chk_03
        '
        Me.Chk_03.AutoSize = True
        Me.Chk_03.BackgroundImage = CType(resources.GetObject("Chk_03.BackgroundImage"), System.Drawing.Image)
        Me.Chk_03.ForeColor = System.Drawing.Color.Black
        Me.Chk_03.Location = New System.Drawing.Point(18, 39)
        Me.Chk_03.Name = "Chk_03"
        Me.Chk_03.Size = New System.Drawing.Size(36, 16)
        Me.Chk_03.TabIndex = 156
        Me.Chk_03.Text = "03"
        Me.Chk_03.UseVisualStyleBackColor = True
        '
        'Chk_02
        '
        Me.Chk_02.AutoSize = True
        Me.Chk_02.BackgroundImage = CType(resources.GetObject("Chk_02.BackgroundImage"), System.Drawing.Image)
        Me.Chk_02.ForeColor = System.Drawing.Color.Black
        Me.Chk_02.Location = New System.Drawing.Point(132, 18)
        Me.Chk_02.Name = "Chk_02"
        Me.Chk_02.Size = New System.Drawing.Size(36, 16)
        Me.Chk_02.TabIndex = 156
        Me.Chk_02.Text = "02"
        Me.Chk_02.UseVisualStyleBackColor = True
        '
        'Chk_16
        '
        Me.Chk_16.AutoSize = True
        Me.Chk_16.BackgroundImage = CType(resources.GetObject("Chk_16.BackgroundImage"), System.Drawing.Image)
        Me.Chk_16.ForeColor = System.Drawing.Color.Black
        Me.Chk_16.Location = New System.Drawing.Point(56, 105)
        Me.Chk_16.Name = "Chk_16"
        Me.Chk_16.Size = New System.Drawing.Size(36, 16)
        Me.Chk_16.TabIndex = 156
        Me.Chk_16.Text = "16"
        Me.Chk_16.UseVisualStyleBackColor = True
        '
        'Chk_12
        '
        Me.Chk_12.AutoSize = True
        Me.Chk_12.BackgroundImage = CType(resources.GetObject("Chk_12.BackgroundImage"), System.Drawing.Image)
        Me.Chk_12.ForeColor = System.Drawing.Color.Black
        Me.Chk_12.Location = New System.Drawing.Point(56, 83)
        Me.Chk_12.Name = "Chk_12"
        Me.Chk_12.Size = New System.Drawing.Size(36, 16)
        Me.Chk_12.TabIndex = 156
        Me.Chk_12.Text = "12"
        Me.Chk_12.UseVisualStyleBackColor = True
        '
        'Chk_08
        '
        Me.Chk_08.AutoSize = True
        Me.Chk_08.BackgroundImage = CType(resources.GetObject("Chk_08.BackgroundImage"), System.Drawing.Image)
        Me.Chk_08.ForeColor = System.Drawing.Color.Black
        Me.Chk_08.Location = New System.Drawing.Point(56, 61)
        Me.Chk_08.Name = "Chk_08"
        Me.Chk_08.Size = New System.Drawing.Size(36, 16)
        Me.Chk_08.TabIndex = 156
        Me.Chk_08.Text = "08"
        Me.Chk_08.UseVisualStyleBackColor = True
        '
        'Chk_15
        '
        Me.Chk_15.AutoSize = True
        Me.Chk_15.BackgroundImage = CType(resources.GetObject("Chk_15.BackgroundImage"), System.Drawing.Image)
        Me.Chk_15.ForeColor = System.Drawing.Color.Black
        Me.Chk_15.Location = New System.Drawing.Point(18, 105)
        Me.Chk_15.Name = "Chk_15"
        Me.Chk_15.Size = New System.Drawing.Size(36, 16)
        Me.Chk_15.TabIndex = 156
        Me.Chk_15.Text = "15"
        Me.Chk_15.UseVisualStyleBackColor = True
        '
        'Chk_11
        '
        Me.Chk_11.AutoSize = True
        Me.Chk_11.BackgroundImage = CType(resources.GetObject("Chk_11.BackgroundImage"), System.Drawing.Image)
        Me.Chk_11.ForeColor = System.Drawing.Color.Black
        Me.Chk_11.Location = New System.Drawing.Point(18, 83)
        Me.Chk_11.Name = "Chk_11"
        Me.Chk_11.Size = New System.Drawing.Size(36, 16)
        Me.Chk_11.TabIndex = 156
        Me.Chk_11.Text = "11"
        Me.Chk_11.UseVisualStyleBackColor = True
        '
        'Chk_07
        '
        Me.Chk_07.AutoSize = True
        Me.Chk_07.BackgroundImage = CType(resources.GetObject("Chk_07.BackgroundImage"), System.Drawing.Image)
        Me.Chk_07.ForeColor = System.Drawing.Color.Black
        Me.Chk_07.Location = New System.Drawing.Point(18, 61)
        Me.Chk_07.Name = "Chk_07"
        Me.Chk_07.Size = New System.Drawing.Size(36, 16)
        Me.Chk_07.TabIndex = 156
        Me.Chk_07.Text = "07"
        Me.Chk_07.UseVisualStyleBackColor = True
        '
        'Chk_14
        '
        Me.Chk_14.AutoSize = True
        Me.Chk_14.BackgroundImage = CType(resources.GetObject("Chk_14.BackgroundImage"), System.Drawing.Image)
        Me.Chk_14.ForeColor = System.Drawing.Color.Black
        Me.Chk_14.Location = New System.Drawing.Point(132, 84)
        Me.Chk_14.Name = "Chk_14"
        Me.Chk_14.Size = New System.Drawing.Size(36, 16)
        Me.Chk_14.TabIndex = 156
        Me.Chk_14.Text = "14"
        Me.Chk_14.UseVisualStyleBackColor = True
        '
        'Chk_10
        '
        Me.Chk_10.AutoSize = True
        Me.Chk_10.BackgroundImage = CType(resources.GetObject("Chk_10.BackgroundImage"), System.Drawing.Image)
        Me.Chk_10.ForeColor = System.Drawing.Color.Black
        Me.Chk_10.Location = New System.Drawing.Point(132, 62)
        Me.Chk_10.Name = "Chk_10"
        Me.Chk_10.Size = New System.Drawing.Size(36, 16)
        Me.Chk_10.TabIndex = 156
        Me.Chk_10.Text = "10"
        Me.Chk_10.UseVisualStyleBackColor = True
        '
        'Chk_06
        '
        Me.Chk_06.AutoSize = True
        Me.Chk_06.BackgroundImage = CType(resources.GetObject("Chk_06.BackgroundImage"), System.Drawing.Image)
        Me.Chk_06.ForeColor = System.Drawing.Color.Black
        Me.Chk_06.Location = New System.Drawing.Point(132, 40)
        Me.Chk_06.Name = "Chk_06"
        Me.Chk_06.Size = New System.Drawing.Size(36, 16)
        Me.Chk_06.TabIndex = 156
        Me.Chk_06.Text = "06"
        Me.Chk_06.UseVisualStyleBackColor = True
        '
        'Chk_05
        '
        Me.Chk_05.AutoSize = True
        Me.Chk_05.BackgroundImage = CType(resources.GetObject("Chk_05.BackgroundImage"), System.Drawing.Image)
        Me.Chk_05.ForeColor = System.Drawing.Color.Black
        Me.Chk_05.Location = New System.Drawing.Point(94, 40)
        Me.Chk_05.Name = "Chk_05"
        Me.Chk_05.Size = New System.Drawing.Size(36, 16)
        Me.Chk_05.TabIndex = 156
        Me.Chk_05.Text = "05"
        Me.Chk_05.UseVisualStyleBackColor = True
        '
        'Chk_01
        '
        Me.Chk_01.AutoSize = True
        Me.Chk_01.BackgroundImage = CType(resources.GetObject("Chk_01.BackgroundImage"), System.Drawing.Image)
        Me.Chk_01.ForeColor = System.Drawing.Color.Black
        Me.Chk_01.Location = New System.Drawing.Point(94, 18)
        Me.Chk_01.Name = "Chk_01"
        Me.Chk_01.Size = New System.Drawing.Size(36, 16)
        Me.Chk_01.TabIndex = 156
        Me.Chk_01.Text = "01"
        Me.Chk_01.UseVisualStyleBackColor = True
        '
        'Cbx_aca
        '
        Me.Cbx_aca.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cbx_aca.FormattingEnabled = True
        Me.Cbx_aca.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6"})
        Me.Cbx_aca.Location = New System.Drawing.Point(9, 325)
        Me.Cbx_aca.Name = "Cbx_aca"
        Me.Cbx_aca.Size = New System.Drawing.Size(35, 20)
        Me.Cbx_aca.TabIndex = 1
        '
        'Cbx_wa
        '
        Me.Cbx_wa.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cbx_wa.FormattingEnabled = True
        Me.Cbx_wa.Items.AddRange(New Object() {"2", "3", "4", "5"})
        Me.Cbx_wa.Location = New System.Drawing.Point(9, 296)
        Me.Cbx_wa.Name = "Cbx_wa"
        Me.Cbx_wa.Size = New System.Drawing.Size(35, 20)
        Me.Cbx_wa.TabIndex = 1
        '
        'Cbx_la
        '
        Me.Cbx_la.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cbx_la.FormattingEnabled = True
        Me.Cbx_la.Items.AddRange(New Object() {"0", "1", "2", "3", "4"})
        Me.Cbx_la.Location = New System.Drawing.Point(9, 267)
        Me.Cbx_la.Name = "Cbx_la"
        Me.Cbx_la.Size = New System.Drawing.Size(35, 20)
        Me.Cbx_la.TabIndex = 1
        '
        'cbx_da
        '
        Me.cbx_da.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbx_da.FormattingEnabled = True
        Me.cbx_da.Items.AddRange(New Object() {"1", "2", "3", "4", "5"})
        Me.cbx_da.Location = New System.Drawing.Point(9, 238)
        Me.cbx_da.Name = "cbx_da"
        Me.cbx_da.Size = New System.Drawing.Size(35, 20)
        Me.cbx_da.TabIndex = 1
        '
        'Cbx_ja
        '
        Me.Cbx_ja.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cbx_ja.FormattingEnabled = True
        Me.Cbx_ja.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5"})
        Me.Cbx_ja.Location = New System.Drawing.Point(9, 209)
        Me.Cbx_ja.Name = "Cbx_ja"
        Me.Cbx_ja.Size = New System.Drawing.Size(35, 20)
        Me.Cbx_ja.TabIndex = 1
        '
        'Cbx_acb
        '
        Me.Cbx_acb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cbx_acb.FormattingEnabled = True
        Me.Cbx_acb.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6"})
        Me.Cbx_acb.Location = New System.Drawing.Point(135, 325)
        Me.Cbx_acb.Name = "Cbx_acb"
        Me.Cbx_acb.Size = New System.Drawing.Size(35, 20)
        Me.Cbx_acb.TabIndex = 1
        '
        'Cbx_wb
        '
        Me.Cbx_wb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cbx_wb.FormattingEnabled = True
        Me.Cbx_wb.Items.AddRange(New Object() {"2", "3", "4", "5"})
        Me.Cbx_wb.Location = New System.Drawing.Point(135, 296)
        Me.Cbx_wb.Name = "Cbx_wb"
        Me.Cbx_wb.Size = New System.Drawing.Size(35, 20)
        Me.Cbx_wb.TabIndex = 1
        '
        'Cbx_lb
        '
        Me.Cbx_lb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cbx_lb.FormattingEnabled = True
        Me.Cbx_lb.Items.AddRange(New Object() {"0", "1", "2", "3", "4"})
        Me.Cbx_lb.Location = New System.Drawing.Point(135, 267)
        Me.Cbx_lb.Name = "Cbx_lb"
        Me.Cbx_lb.Size = New System.Drawing.Size(35, 20)
        Me.Cbx_lb.TabIndex = 1
        '
        'Cbx_db
        '
        Me.Cbx_db.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cbx_db.FormattingEnabled = True
        Me.Cbx_db.Items.AddRange(New Object() {"1", "2", "3", "4", "5"})
        Me.Cbx_db.Location = New System.Drawing.Point(135, 238)
        Me.Cbx_db.Name = "Cbx_db"
        Me.Cbx_db.Size = New System.Drawing.Size(35, 20)
        Me.Cbx_db.TabIndex = 1
        '
        'cbx_jb
        '
        Me.cbx_jb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbx_jb.FormattingEnabled = True
        Me.cbx_jb.Items.AddRange(New Object() {"1", "2", "3", "4", "5"})
        Me.cbx_jb.Location = New System.Drawing.Point(135, 209)
        Me.cbx_jb.Name = "cbx_jb"
        Me.cbx_jb.Size = New System.Drawing.Size(35, 20)
        Me.cbx_jb.TabIndex = 1
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(236, 233, 216)
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(51, 329)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(77, 12)
        Me.Label13.TabIndex = 155
        Me.Label13.Text = "≤投注AC值≤"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(236, 233, 216)
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(51, 300)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(77, 12)
        Me.Label14.TabIndex = 155
        Me.Label14.Text = "≤尾数个数≤"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(236, 233, 216)
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(51, 271)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(77, 12)
        Me.Label11.TabIndex = 155
        Me.Label11.Text = "≤连号个数≤"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(236, 233, 216)
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(51, 242)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(77, 12)
        Me.Label10.TabIndex = 155
        Me.Label10.Text = "≤大号个数≤"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(236, 233, 216)
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(51, 213)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(77, 12)
        Me.Label9.TabIndex = 155
        Me.Label9.Text = "≤奇号个数≤"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(236, 233, 216)
        Me.Label8.ForeColor = System.Drawing.Color.Red
        Me.Label8.Location = New System.Drawing.Point(40, 20)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(29, 12)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "胆码"
        '
        'Openf1
        '
        Me.Openf1.DefaultExt = "txt"
        Me.Openf1.FileName = "22选5投注结果..."
        Me.Openf1.Filter = "文本文件 (*.txt)|*.txt|所有文件 (*.*)|*.*"
        Me.Openf1.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        Me.Openf1.Title = "打开22选5投注结果"
        '
        'Fm1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(784, 468)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Lb_msg)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Tbx_num)
        Me.Controls.Add(Me.Tbx_result)
        Me.Controls.Add(Me.btn_sv)
        Me.Controls.Add(Me.Web1)
        Me.Controls.Add(Me.Btn_dadi)
        Me.Controls.Add(Me.Lb_reg1)
        Me.Controls.Add(Me.lb_ad)
        Me.Controls.Add(Me.Ts1)
        Me.Controls.Add(Me.Gbox2)
        Me.Controls.Add(Me.Gbox1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Fm1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "大亨体彩22选5算号器 v5.50"
        Me.Gbox1.ResumeLayout(False)
        Me.Gbox1.PerformLayout()
        CType(Me.Pb5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pb9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pb7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pb2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pb10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pb3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pb4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pb1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pb6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pb8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Ts1.ResumeLayout(False)
        Me.Ts1.PerformLayout()
        Me.Gbox2.ResumeLayout(False)
        Me.Gbox2.PerformLayout()
        CType(Me.Pbx_kzuhe_a1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_kzuhe_a2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_kzuhe_b1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_kzuhe_c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_kzuhe_b2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_kzuhe_c2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_k24cha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_kswh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_kmiddle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbxk_khewei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_go6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_go9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_go4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_go7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_go2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_killc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_killb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_go10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_go8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_go5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_go3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_go1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_killa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_kend, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_cw3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_cw2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_cw1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pbx_kfirst, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dview, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.K225DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents Gbox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Btn_kill As System.Windows.Forms.Button
    Friend WithEvents Btn_data_re As System.Windows.Forms.Button
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Cbx_qnum As System.Windows.Forms.ComboBox
    Friend WithEvents T3 As System.Windows.Forms.TextBox
    Friend WithEvents T1 As System.Windows.Forms.TextBox
    Friend WithEvents T5 As System.Windows.Forms.TextBox
    Friend WithEvents Lb1 As System.Windows.Forms.Label
    Friend WithEvents lb_qsn2 As System.Windows.Forms.Label
    Friend WithEvents Lb_qsn1 As System.Windows.Forms.Label
    Friend WithEvents T4 As System.Windows.Forms.TextBox
    Friend WithEvents T2 As System.Windows.Forms.TextBox
    Friend WithEvents T6 As System.Windows.Forms.TextBox
    Friend WithEvents T10 As System.Windows.Forms.TextBox
    Friend WithEvents T7 As System.Windows.Forms.TextBox
    Friend WithEvents Pb5 As System.Windows.Forms.PictureBox
    Friend WithEvents T8 As System.Windows.Forms.TextBox
    Friend WithEvents T9 As System.Windows.Forms.TextBox
    Friend WithEvents Pb9 As System.Windows.Forms.PictureBox
    Friend WithEvents Pb7 As System.Windows.Forms.PictureBox
    Friend WithEvents Pb2 As System.Windows.Forms.PictureBox
    Friend WithEvents Pb10 As System.Windows.Forms.PictureBox
    Friend WithEvents Pb3 As System.Windows.Forms.PictureBox
    Friend WithEvents Pb4 As System.Windows.Forms.PictureBox
    Friend WithEvents Pb1 As System.Windows.Forms.PictureBox
    Friend WithEvents Pb6 As System.Windows.Forms.PictureBox
    Friend WithEvents Pb8 As System.Windows.Forms.PictureBox
    Friend WithEvents Lb_killc As System.Windows.Forms.Label
    Friend WithEvents lb_kmiddle As System.Windows.Forms.Label
    Friend WithEvents Lb_w1 As System.Windows.Forms.Label
    Friend WithEvents lb_kfanal As System.Windows.Forms.Label
    Friend WithEvents Lb_kfirst As System.Windows.Forms.Label
    Friend WithEvents lb_kzuhea1 As System.Windows.Forms.Label
    Friend WithEvents Lb_killa As System.Windows.Forms.Label
    Friend WithEvents Lb_ynsg As System.Windows.Forms.Label
    Friend WithEvents lb_kswhe As System.Windows.Forms.Label
    Friend WithEvents Lb_k24cha As System.Windows.Forms.Label
    Friend WithEvents lb_khewei As System.Windows.Forms.Label
    Friend WithEvents lb_com24 As System.Windows.Forms.Label
    Friend WithEvents lb_kzuheb2 As System.Windows.Forms.Label
    Friend WithEvents Lb_killb As System.Windows.Forms.Label
    Friend WithEvents lb_kzuhec2 As System.Windows.Forms.Label
    Friend WithEvents lb_kzuheb1 As System.Windows.Forms.Label
    Friend WithEvents Lb_w2 As System.Windows.Forms.Label
    Friend WithEvents lb_kzuhec1 As System.Windows.Forms.Label
    Friend WithEvents lb_kzuhea2 As System.Windows.Forms.Label
    Friend WithEvents lb_save_sn As System.Windows.Forms.Label
    Friend WithEvents lb_w3 As System.Windows.Forms.Label
    Friend WithEvents Tbx_result As System.Windows.Forms.TextBox
    Friend WithEvents Ts1 As System.Windows.Forms.ToolStrip
    Friend WithEvents Tool_open As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tool_data As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Tool_web As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Tool_help As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Tool_about As System.Windows.Forms.ToolStripButton
    Friend WithEvents Gbox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Chk_cal_kzuhea As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_cal_killsn As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_cal_comwei As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_cal_24ca As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_cal_swh As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_cal_hewei As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_cal_end As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_cal_mod As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_cal_first As System.Windows.Forms.CheckBox
    Friend WithEvents Pbx_kzuhe_a1 As System.Windows.Forms.PictureBox
    Friend WithEvents Pbx_kzuhe_a2 As System.Windows.Forms.PictureBox
    Friend WithEvents Pbx_kzuhe_b1 As System.Windows.Forms.PictureBox
    Friend WithEvents Pbx_kzuhe_c1 As System.Windows.Forms.PictureBox
    Friend WithEvents per08 As System.Windows.Forms.Label
    Friend WithEvents per12 As System.Windows.Forms.Label
    Friend WithEvents per11 As System.Windows.Forms.Label
    Friend WithEvents per10 As System.Windows.Forms.Label
    Friend WithEvents Pbx_kzuhe_b2 As System.Windows.Forms.PictureBox
    Friend WithEvents Pbx_kzuhe_c2 As System.Windows.Forms.PictureBox
    Friend WithEvents per07 As System.Windows.Forms.Label
    Friend WithEvents sn10 As System.Windows.Forms.Label
    Friend WithEvents sn9 As System.Windows.Forms.Label
    Friend WithEvents sn8 As System.Windows.Forms.Label
    Friend WithEvents sn7 As System.Windows.Forms.Label
    Friend WithEvents sn6 As System.Windows.Forms.Label
    Friend WithEvents sn5 As System.Windows.Forms.Label
    Friend WithEvents sn4 As System.Windows.Forms.Label
    Friend WithEvents Pbx_k24cha As System.Windows.Forms.PictureBox
    Friend WithEvents sn3 As System.Windows.Forms.Label
    Friend WithEvents sn2 As System.Windows.Forms.Label
    Friend WithEvents sn1 As System.Windows.Forms.Label
    Friend WithEvents Pbx_kswh As System.Windows.Forms.PictureBox
    Friend WithEvents Pbx_kmiddle As System.Windows.Forms.PictureBox
    Friend WithEvents Pbxk_khewei As System.Windows.Forms.PictureBox
    Friend WithEvents Pbx_go6 As System.Windows.Forms.PictureBox
    Friend WithEvents Pbx_go9 As System.Windows.Forms.PictureBox
    Friend WithEvents Pbx_go4 As System.Windows.Forms.PictureBox
    Friend WithEvents Pbx_go7 As System.Windows.Forms.PictureBox
    Friend WithEvents Pbx_go2 As System.Windows.Forms.PictureBox
    Friend WithEvents Pbx_killc As System.Windows.Forms.PictureBox
    Friend WithEvents Pbx_killb As System.Windows.Forms.PictureBox
    Friend WithEvents Pbx_go10 As System.Windows.Forms.PictureBox
    Friend WithEvents Pbx_go8 As System.Windows.Forms.PictureBox
    Friend WithEvents Pbx_go5 As System.Windows.Forms.PictureBox
    Friend WithEvents Pbx_go3 As System.Windows.Forms.PictureBox
    Friend WithEvents Pbx_go1 As System.Windows.Forms.PictureBox
    Friend WithEvents Pbx_killa As System.Windows.Forms.PictureBox
    Friend WithEvents Pbx_kend As System.Windows.Forms.PictureBox
    Friend WithEvents Pbx_cw3 As System.Windows.Forms.PictureBox
    Friend WithEvents Pbx_cw2 As System.Windows.Forms.PictureBox
    Friend WithEvents Pbx_cw1 As System.Windows.Forms.PictureBox
    Friend WithEvents Pbx_kfirst As System.Windows.Forms.PictureBox
    Friend WithEvents per05 As System.Windows.Forms.Label
    Friend WithEvents per03 As System.Windows.Forms.Label
    Friend WithEvents per02 As System.Windows.Forms.Label
    Friend WithEvents per01 As System.Windows.Forms.Label
    Friend WithEvents per04 As System.Windows.Forms.Label
    Friend WithEvents per06 As System.Windows.Forms.Label
    Friend WithEvents per09 As System.Windows.Forms.Label
    Friend WithEvents Chk_cal_com24 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_cal_kzuhec As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_cal_kzuheb As System.Windows.Forms.CheckBox
    Friend WithEvents Lb_reg1 As System.Windows.Forms.Label
    Friend WithEvents Dview As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents x1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents x2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents x3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents x4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents x5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents del_zhonghe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lb_ad As System.Windows.Forms.Label
    Friend WithEvents Web1 As System.Windows.Forms.WebBrowser
    Friend WithEvents K225DataSet As DORTARIA.k225DataSet
    Friend WithEvents TbBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TbTableAdapter As DORTARIA.k225DataSetTableAdapters.tbTableAdapter
    Friend WithEvents Btn_dadi As System.Windows.Forms.Button
    Friend WithEvents lb_fsn As System.Windows.Forms.Label
    Friend WithEvents Lb_esn As System.Windows.Forms.Label
    Friend WithEvents Cbx_fa As System.Windows.Forms.ComboBox
    Friend WithEvents Cbx_fb As System.Windows.Forms.ComboBox
    Friend WithEvents Cbx_ea As System.Windows.Forms.ComboBox
    Friend WithEvents Cbx_eb As System.Windows.Forms.ComboBox
    Friend WithEvents Tbx_num As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btn_sv As System.Windows.Forms.Button
    Friend WithEvents SaveF1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Lb_msg As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Chk_22 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_21 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_20 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_19 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_18 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_17 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_13 As System.Windows.Forms.CheckBox
    Friend WithEvents Btn_default As System.Windows.Forms.Button
    Friend WithEvents Btn_cbxcln As System.Windows.Forms.Button
    Friend WithEvents Chk_09 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_04 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_03 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_02 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_16 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_12 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_08 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_15 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_11 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_07 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_14 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_10 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_06 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_05 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_01 As System.Windows.Forms.CheckBox
    Friend WithEvents Cbx_aca As System.Windows.Forms.ComboBox
    Friend WithEvents Cbx_wa As System.Windows.Forms.ComboBox
    Friend WithEvents Cbx_la As System.Windows.Forms.ComboBox
    Friend WithEvents cbx_da As System.Windows.Forms.ComboBox
    Friend WithEvents Cbx_ja As System.Windows.Forms.ComboBox
    Friend WithEvents Cbx_acb As System.Windows.Forms.ComboBox
    Friend WithEvents Cbx_wb As System.Windows.Forms.ComboBox
    Friend WithEvents Cbx_lb As System.Windows.Forms.ComboBox
    Friend WithEvents Cbx_db As System.Windows.Forms.ComboBox
    Friend WithEvents cbx_jb As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Openf1 As System.Windows.Forms.OpenFileDialog

End Class
