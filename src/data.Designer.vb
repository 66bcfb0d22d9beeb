<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class data
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TbDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lb_d_kfirst As System.Windows.Forms.Label
    Friend WithEvents lb_d_kmiddle As System.Windows.Forms.Label
    Friend WithEvents lb_d_kend As System.Windows.Forms.Label
    Friend WithEvents lb_d_khewei As System.Windows.Forms.Label
    Friend WithEvents lb_d_k24cha As System.Windows.Forms.Label
    Friend WithEvents lb_d_ksouweihe As System.Windows.Forms.Label
    Friend WithEvents lb_d_kcwei As System.Windows.Forms.Label
    Friend WithEvents lb_d_knum As System.Windows.Forms.Label
    Friend WithEvents lb_d_kzuhe1 As System.Windows.Forms.Label
    Friend WithEvents lb_d_kzuhe2 As System.Windows.Forms.Label
    Friend WithEvents lb_d_kzuhe3 As System.Windows.Forms.Label
    Friend WithEvents lb_d_kcnum24 As System.Windows.Forms.Label
    Friend WithEvents Btn_d_changgui As System.Windows.Forms.Button
    Friend WithEvents Btn_d_kzuhe As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Btn_d_cln As System.Windows.Forms.Button
    Friend WithEvents Btn_d_sv As System.Windows.Forms.Button
    Friend WithEvents Cbx_d_qnum As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Tbx_d_r1 As System.Windows.Forms.TextBox
    Friend WithEvents Tbx_d_r5 As System.Windows.Forms.TextBox
    Friend WithEvents Tbx_d_r2 As System.Windows.Forms.TextBox
    Friend WithEvents Tbx_d_r4 As System.Windows.Forms.TextBox
    Friend WithEvents Tbx_d_r3 As System.Windows.Forms.TextBox
    Friend WithEvents lb_d_ctotal As System.Windows.Forms.Label
    Friend WithEvents K225DataSet As DORTARIA.k225DataSet
    Friend WithEvents TbBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TbTableAdapter As DORTARIA.k225DataSetTableAdapters.tbTableAdapter
    Friend WithEvents Lb_worry As System.Windows.Forms.Label
    Friend WithEvents KnumDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents YnknumDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lb_zshi_jr As System.Windows.Forms.Label
    Friend WithEvents lb_zshi_zh As System.Windows.Forms.Label
    Friend WithEvents Lb_zshi_dx As System.Windows.Forms.Label
    Friend WithEvents lb_zshi_012 As System.Windows.Forms.Label
    Friend WithEvents lb_zshi_hewei As System.Windows.Forms.Label
    Friend WithEvents Lb_zshi_red As System.Windows.Forms.Label
    Friend WithEvents Lb_d_cwei_how As System.Windows.Forms.Label
    Friend WithEvents Lb_zshi0 As System.Windows.Forms.Label
    Friend WithEvents Lb_zshi1 As System.Windows.Forms.Label
    Friend WithEvents Lb_zshi2 As System.Windows.Forms.Label
    Friend WithEvents Lb_zshi3 As System.Windows.Forms.Label
    Friend WithEvents Lb_zshi4 As System.Windows.Forms.Label
    Friend WithEvents Lb_zshi5 As System.Windows.Forms.Label
    Friend WithEvents Lb_zshi6 As System.Windows.Forms.Label
    Friend WithEvents Lb_zshi7 As System.Windows.Forms.Label
    Friend WithEvents Lb_zshi8 As System.Windows.Forms.Label
    Friend WithEvents Lb_zshi9 As System.Windows.Forms.Label
    Friend WithEvents btn_d_award As System.Windows.Forms.Button
    Friend WithEvents Btn_d_wei As System.Windows.Forms.Button
    Friend WithEvents lb_z01 As System.Windows.Forms.Label
    Friend WithEvents lb_z02 As System.Windows.Forms.Label
    Friend WithEvents lb_z05 As System.Windows.Forms.Label
    Friend WithEvents lb_z03 As System.Windows.Forms.Label
    Friend WithEvents lb_z06 As System.Windows.Forms.Label
    Friend WithEvents lb_z04 As System.Windows.Forms.Label
    Friend WithEvents lb_z07 As System.Windows.Forms.Label
    Friend WithEvents lb_z08 As System.Windows.Forms.Label
    Friend WithEvents lb_z09 As System.Windows.Forms.Label
    Friend WithEvents lb_z10 As System.Windows.Forms.Label
    Friend WithEvents lb_z11 As System.Windows.Forms.Label
    Friend WithEvents lb_z12 As System.Windows.Forms.Label
    Friend WithEvents lb_z15 As System.Windows.Forms.Label
    Friend WithEvents lb_z13 As System.Windows.Forms.Label
    Friend WithEvents lb_z16 As System.Windows.Forms.Label
    Friend WithEvents lb_z14 As System.Windows.Forms.Label
    Friend WithEvents lb_z17 As System.Windows.Forms.Label
    Friend WithEvents lb_z18 As System.Windows.Forms.Label
    Friend WithEvents lb_z19 As System.Windows.Forms.Label
    Friend WithEvents lb_z20 As System.Windows.Forms.Label
    Friend WithEvents lb_z21 As System.Windows.Forms.Label
    Friend WithEvents lb_z22 As System.Windows.Forms.Label
    Friend WithEvents lb_zshi_swh As System.Windows.Forms.Label
    Friend WithEvents lb_zshi_sw3 As System.Windows.Forms.Label
    Friend WithEvents lb_zshi_sw4 As System.Windows.Forms.Label
    Friend WithEvents lb_zshi_sw5 As System.Windows.Forms.Label
    Friend WithEvents lb_zshi_sw6 As System.Windows.Forms.Label
    Friend WithEvents lb_zshi_sw7 As System.Windows.Forms.Label
    Friend WithEvents lb_zshi_sw8 As System.Windows.Forms.Label
    Friend WithEvents lb_zshi_sw0 As System.Windows.Forms.Label
    Friend WithEvents lb_zshi_sw1 As System.Windows.Forms.Label
    Friend WithEvents lb_zshi_sw2 As System.Windows.Forms.Label
    Friend WithEvents lb_zshi_sw9 As System.Windows.Forms.Label
    Friend WithEvents lb_swh_jr As System.Windows.Forms.Label
    Friend WithEvents lb_swh_zh As System.Windows.Forms.Label
    Friend WithEvents lb_swh_dx As System.Windows.Forms.Label
    Friend WithEvents Lb_swh_012 As System.Windows.Forms.Label
    Friend WithEvents btn_d_swh As System.Windows.Forms.Button
    Friend WithEvents lb_d_cg_all As System.Windows.Forms.Label
    Friend WithEvents lb_d_zh_all As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Lb_d_knum_how As System.Windows.Forms.Label
    Friend WithEvents SnIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AwardDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KfirstDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents YnkfirstDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KmiddleDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents YnkmiddleDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KendDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents YnkendDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KheweiDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents YnkheweiDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KsouweiheDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents YnksouweiheDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents K24chaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Yn24chaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents knums As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents knum_how As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents yn_knums As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CweiDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents howwei As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents YncweiDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Kzuhe1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ynkzuhe1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Kzuhe2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ynkzuhe2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Kzuhe3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ynkzuhe3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ComenumDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CnumsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents YncomenumDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WorrytotalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents jr_j As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents jr_r As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents zh_z As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents zh_h As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents dx_d As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents dx_x As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents k_012_0 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents k_012_1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents k_012_2 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents h0 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents h1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents h2 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents h3 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents h4 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents h5 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents h6 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents h7 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents h8 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents h9 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents z1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents z2 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents z3 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents z4 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents z5 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents z6 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents z7 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents z8 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents z9 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents z10 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents z11 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents z12 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents z13 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents z14 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents z15 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents z16 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents z17 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents z18 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents z19 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents z20 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents z21 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents z22 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents sw0 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents sw1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents sw2 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents sw3 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents sw4 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents sw5 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents sw6 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents sw7 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents sw8 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents sw9 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents sw_j As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents sw_r As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents sw_z As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents sw_h As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents sw_d As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents sw_x As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents sw_0 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents sw_1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents sw_2 As System.Windows.Forms.DataGridViewImageColumn

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Btn_d_changgui = New System.Windows.Forms.Button()
        Me.Btn_d_kzuhe = New System.Windows.Forms.Button()
        Me.Btn_d_wei = New System.Windows.Forms.Button()
        Me.btn_d_swh = New System.Windows.Forms.Button()
        Me.btn_d_award = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Cbx_d_qnum = New System.Windows.Forms.ComboBox()
        Me.Tbx_d_r1 = New System.Windows.Forms.TextBox()
        Me.Tbx_d_r2 = New System.Windows.Forms.TextBox()
        Me.Tbx_d_r3 = New System.Windows.Forms.TextBox()
        Me.Tbx_d_r4 = New System.Windows.Forms.TextBox()
        Me.Tbx_d_r5 = New System.Windows.Forms.TextBox()
        Me.Btn_d_sv = New System.Windows.Forms.Button()
        Me.Btn_d_cln = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lb_d_cg_all = New System.Windows.Forms.Label()
        Me.lb_d_kfirst = New System.Windows.Forms.Label()
        Me.lb_d_kmiddle = New System.Windows.Forms.Label()
        Me.lb_d_kend = New System.Windows.Forms.Label()
        Me.lb_d_khewei = New System.Windows.Forms.Label()
        Me.lb_d_ksouweihe = New System.Windows.Forms.Label()
        Me.lb_d_k24cha = New System.Windows.Forms.Label()
        Me.lb_d_knum = New System.Windows.Forms.Label()
        Me.Lb_d_knum_how = New System.Windows.Forms.Label()
        Me.lb_d_kcwei = New System.Windows.Forms.Label()
        Me.Lb_d_cwei_how = New System.Windows.Forms.Label()
        Me.lb_d_zh_all = New System.Windows.Forms.Label()
        Me.lb_d_kzuhe1 = New System.Windows.Forms.Label()
        Me.lb_d_kzuhe2 = New System.Windows.Forms.Label()
        Me.lb_d_kzuhe3 = New System.Windows.Forms.Label()
        Me.lb_d_kcnum24 = New System.Windows.Forms.Label()
        Me.lb_d_ctotal = New System.Windows.Forms.Label()
        Me.Lb_worry = New System.Windows.Forms.Label()
        Me.lb_zshi_jr = New System.Windows.Forms.Label()
        Me.lb_zshi_zh = New System.Windows.Forms.Label()
        Me.Lb_zshi_dx = New System.Windows.Forms.Label()
        Me.lb_zshi_012 = New System.Windows.Forms.Label()
        Me.lb_zshi_hewei = New System.Windows.Forms.Label()
        Me.Lb_zshi0 = New System.Windows.Forms.Label()
        Me.Lb_zshi1 = New System.Windows.Forms.Label()
        Me.Lb_zshi2 = New System.Windows.Forms.Label()
        Me.Lb_zshi3 = New System.Windows.Forms.Label()
        Me.Lb_zshi4 = New System.Windows.Forms.Label()
        Me.Lb_zshi5 = New System.Windows.Forms.Label()
        Me.Lb_zshi6 = New System.Windows.Forms.Label()
        Me.Lb_zshi7 = New System.Windows.Forms.Label()
        Me.Lb_zshi8 = New System.Windows.Forms.Label()
        Me.Lb_zshi9 = New System.Windows.Forms.Label()
        Me.Lb_zshi_red = New System.Windows.Forms.Label()
        Me.lb_z01 = New System.Windows.Forms.Label()
        Me.lb_z02 = New System.Windows.Forms.Label()
        Me.lb_z03 = New System.Windows.Forms.Label()
        Me.lb_z04 = New System.Windows.Forms.Label()
        Me.lb_z05 = New System.Windows.Forms.Label()
        Me.lb_z06 = New System.Windows.Forms.Label()
        Me.lb_z07 = New System.Windows.Forms.Label()
        Me.lb_z08 = New System.Windows.Forms.Label()
        Me.lb_z09 = New System.Windows.Forms.Label()
        Me.lb_z10 = New System.Windows.Forms.Label()
        Me.lb_z11 = New System.Windows.Forms.Label()
        Me.lb_z12 = New System.Windows.Forms.Label()
        Me.lb_z13 = New System.Windows.Forms.Label()
        Me.lb_z14 = New System.Windows.Forms.Label()
        Me.lb_z15 = New System.Windows.Forms.Label()
        Me.lb_z16 = New System.Windows.Forms.Label()
        Me.lb_z17 = New System.Windows.Forms.Label()
        Me.lb_z18 = New System.Windows.Forms.Label()
        Me.lb_z19 = New System.Windows.Forms.Label()
        Me.lb_z20 = New System.Windows.Forms.Label()
        Me.lb_z21 = New System.Windows.Forms.Label()
        Me.lb_z22 = New System.Windows.Forms.Label()
        Me.lb_zshi_swh = New System.Windows.Forms.Label()
        Me.lb_zshi_sw0 = New System.Windows.Forms.Label()
        Me.lb_zshi_sw1 = New System.Windows.Forms.Label()
        Me.lb_zshi_sw2 = New System.Windows.Forms.Label()
        Me.lb_zshi_sw3 = New System.Windows.Forms.Label()
        Me.lb_zshi_sw4 = New System.Windows.Forms.Label()
        Me.lb_zshi_sw5 = New System.Windows.Forms.Label()
        Me.lb_zshi_sw6 = New System.Windows.Forms.Label()
        Me.lb_zshi_sw7 = New System.Windows.Forms.Label()
        Me.lb_zshi_sw8 = New System.Windows.Forms.Label()
        Me.lb_zshi_sw9 = New System.Windows.Forms.Label()
        Me.lb_swh_jr = New System.Windows.Forms.Label()
        Me.lb_swh_zh = New System.Windows.Forms.Label()
        Me.lb_swh_dx = New System.Windows.Forms.Label()
        Me.Lb_swh_012 = New System.Windows.Forms.Label()
        Me.TbDataGridView = New System.Windows.Forms.DataGridView()
        Me.SnIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AwardDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KfirstDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.YnkfirstDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KmiddleDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.YnkmiddleDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KendDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.YnkendDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KheweiDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.YnkheweiDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KsouweiheDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.YnksouweiheDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.K24chaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Yn24chaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.knums = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.knum_how = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.yn_knums = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CweiDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.howwei = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.YncweiDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Kzuhe1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ynkzuhe1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Kzuhe2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ynkzuhe2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Kzuhe3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ynkzuhe3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ComenumDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CnumsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.YncomenumDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WorrytotalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.jr_j = New System.Windows.Forms.DataGridViewImageColumn()
        Me.jr_r = New System.Windows.Forms.DataGridViewImageColumn()
        Me.zh_z = New System.Windows.Forms.DataGridViewImageColumn()
        Me.zh_h = New System.Windows.Forms.DataGridViewImageColumn()
        Me.dx_d = New System.Windows.Forms.DataGridViewImageColumn()
        Me.dx_x = New System.Windows.Forms.DataGridViewImageColumn()
        Me.k_012_0 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.k_012_1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.k_012_2 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.h0 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.h1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.h2 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.h3 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.h4 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.h5 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.h6 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.h7 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.h8 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.h9 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.z1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.z2 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.z3 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.z4 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.z5 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.z6 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.z7 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.z8 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.z9 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.z10 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.z11 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.z12 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.z13 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.z14 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.z15 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.z16 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.z17 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.z18 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.z19 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.z20 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.z21 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.z22 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.sw0 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.sw1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.sw2 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.sw3 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.sw4 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.sw5 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.sw6 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.sw7 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.sw8 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.sw9 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.sw_j = New System.Windows.Forms.DataGridViewImageColumn()
        Me.sw_r = New System.Windows.Forms.DataGridViewImageColumn()
        Me.sw_z = New System.Windows.Forms.DataGridViewImageColumn()
        Me.sw_h = New System.Windows.Forms.DataGridViewImageColumn()
        Me.sw_d = New System.Windows.Forms.DataGridViewImageColumn()
        Me.sw_x = New System.Windows.Forms.DataGridViewImageColumn()
        Me.sw_0 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.sw_1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.sw_2 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.K225DataSet = New DORTARIA.k225DataSet()
        Me.TbBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TbTableAdapter = New DORTARIA.k225DataSetTableAdapters.tbTableAdapter()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.TbDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K225DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Btn_d_changgui)
        Me.GroupBox1.Controls.Add(Me.Btn_d_kzuhe)
        Me.GroupBox1.Controls.Add(Me.Btn_d_wei)
        Me.GroupBox1.Controls.Add(Me.btn_d_swh)
        Me.GroupBox1.Controls.Add(Me.btn_d_award)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(430, 56)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.Text = "显示项目"
        '
        'Btn_d_changgui
        '
        Me.Btn_d_changgui.Location = New System.Drawing.Point(8, 20)
        Me.Btn_d_changgui.Name = "Btn_d_changgui"
        Me.Btn_d_changgui.Size = New System.Drawing.Size(78, 25)
        Me.Btn_d_changgui.TabIndex = 0
        Me.Btn_d_changgui.Text = "常规"
        '
        'Btn_d_kzuhe
        '
        Me.Btn_d_kzuhe.Location = New System.Drawing.Point(92, 20)
        Me.Btn_d_kzuhe.Name = "Btn_d_kzuhe"
        Me.Btn_d_kzuhe.Size = New System.Drawing.Size(78, 25)
        Me.Btn_d_kzuhe.TabIndex = 1
        Me.Btn_d_kzuhe.Text = "组合"
        '
        'Btn_d_wei
        '
        Me.Btn_d_wei.Location = New System.Drawing.Point(176, 20)
        Me.Btn_d_wei.Name = "Btn_d_wei"
        Me.Btn_d_wei.Size = New System.Drawing.Size(78, 25)
        Me.Btn_d_wei.TabIndex = 2
        Me.Btn_d_wei.Text = "和尾走势"
        '
        'btn_d_swh
        '
        Me.btn_d_swh.Location = New System.Drawing.Point(260, 20)
        Me.btn_d_swh.Name = "btn_d_swh"
        Me.btn_d_swh.Size = New System.Drawing.Size(78, 25)
        Me.btn_d_swh.TabIndex = 3
        Me.btn_d_swh.Text = "首尾合走势"
        '
        'btn_d_award
        '
        Me.btn_d_award.Location = New System.Drawing.Point(344, 20)
        Me.btn_d_award.Name = "btn_d_award"
        Me.btn_d_award.Size = New System.Drawing.Size(78, 25)
        Me.btn_d_award.TabIndex = 4
        Me.btn_d_award.Text = "遗漏"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Btn_d_cln)
        Me.GroupBox2.Controls.Add(Me.Btn_d_sv)
        Me.GroupBox2.Controls.Add(Me.Tbx_d_r5)
        Me.GroupBox2.Controls.Add(Me.Tbx_d_r4)
        Me.GroupBox2.Controls.Add(Me.Tbx_d_r3)
        Me.GroupBox2.Controls.Add(Me.Tbx_d_r2)
        Me.GroupBox2.Controls.Add(Me.Tbx_d_r1)
        Me.GroupBox2.Controls.Add(Me.Cbx_d_qnum)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Location = New System.Drawing.Point(442, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(432, 56)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.Text = "开奖号码录入"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 26)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(35, 12)
        Me.Label3.Text = "期号:"
        '
        'Cbx_d_qnum
        '
        Me.Cbx_d_qnum.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cbx_d_qnum.Items.AddRange(New Object() {"2009085", "2009086", "2009087", "2009088", "2009089", "2009090", "2009091", "2009092", "2009093", "2009094", "2009095", "2009096", "2009097", "2009098", "2009099", "2009100", "2009101", "2009102", "2009103", "2009104", "2009105", "2009106", "2009107", "2009108", "2009109", "2009110", "2009111", "2009112", "2009113", "2009114", "2009115", "2009116", "2009117", "2009118", "2009119", "2009120", "2009121", "2009122", "2009123", "2009124", "2009125", "2009126", "2009127", "2009128", "2009129", "2009130", "2009131", "2009132", "2009133", "2009134", "2009135", "2009136", "2009137", "2009138", "2009139", "2009140", "2009141", "2009142", "2009143", "2009144", "2009145", "2009146", "2009147", "2009148", "2009149", "2009150", "2009151", "2009152", "2009153", "2009154", "2009155", "2009156", "2009157", "2009158", "2009159", "2009160", "2009161", "2009162", "2009163", "2009164", "2009165", "2009166", "2009167", "2009168", "2009169", "2009170", "2009171", "2009172", "2009173", "2009174", "2009175"})
        Me.Cbx_d_qnum.Location = New System.Drawing.Point(46, 22)
        Me.Cbx_d_qnum.Name = "Cbx_d_qnum"
        Me.Cbx_d_qnum.Size = New System.Drawing.Size(75, 20)
        Me.Cbx_d_qnum.TabIndex = 0
        '
        'Tbx_d_r1
        '
        Me.Tbx_d_r1.BackColor = System.Drawing.Color.Gainsboro
        Me.Tbx_d_r1.Enabled = False
        Me.Tbx_d_r1.Location = New System.Drawing.Point(128, 22)
        Me.Tbx_d_r1.MaxLength = 2
        Me.Tbx_d_r1.Name = "Tbx_d_r1"
        Me.Tbx_d_r1.Size = New System.Drawing.Size(25, 21)
        Me.Tbx_d_r1.TabIndex = 1
        Me.Tbx_d_r1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tbx_d_r2
        '
        Me.Tbx_d_r2.BackColor = System.Drawing.Color.Gainsboro
        Me.Tbx_d_r2.Enabled = False
        Me.Tbx_d_r2.Location = New System.Drawing.Point(156, 22)
        Me.Tbx_d_r2.MaxLength = 2
        Me.Tbx_d_r2.Name = "Tbx_d_r2"
        Me.Tbx_d_r2.Size = New System.Drawing.Size(25, 21)
        Me.Tbx_d_r2.TabIndex = 2
        Me.Tbx_d_r2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tbx_d_r3
        '
        Me.Tbx_d_r3.BackColor = System.Drawing.Color.Gainsboro
        Me.Tbx_d_r3.Enabled = False
        Me.Tbx_d_r3.Location = New System.Drawing.Point(184, 22)
        Me.Tbx_d_r3.MaxLength = 2
        Me.Tbx_d_r3.Name = "Tbx_d_r3"
        Me.Tbx_d_r3.Size = New System.Drawing.Size(25, 21)
        Me.Tbx_d_r3.TabIndex = 3
        Me.Tbx_d_r3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tbx_d_r4
        '
        Me.Tbx_d_r4.BackColor = System.Drawing.Color.Gainsboro
        Me.Tbx_d_r4.Enabled = False
        Me.Tbx_d_r4.Location = New System.Drawing.Point(212, 22)
        Me.Tbx_d_r4.MaxLength = 2
        Me.Tbx_d_r4.Name = "Tbx_d_r4"
        Me.Tbx_d_r4.Size = New System.Drawing.Size(25, 21)
        Me.Tbx_d_r4.TabIndex = 4
        Me.Tbx_d_r4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tbx_d_r5
        '
        Me.Tbx_d_r5.BackColor = System.Drawing.Color.Gainsboro
        Me.Tbx_d_r5.Enabled = False
        Me.Tbx_d_r5.Location = New System.Drawing.Point(240, 22)
        Me.Tbx_d_r5.MaxLength = 2
        Me.Tbx_d_r5.Name = "Tbx_d_r5"
        Me.Tbx_d_r5.Size = New System.Drawing.Size(25, 21)
        Me.Tbx_d_r5.TabIndex = 5
        Me.Tbx_d_r5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Btn_d_sv
        '
        Me.Btn_d_sv.Enabled = False
        Me.Btn_d_sv.Location = New System.Drawing.Point(274, 20)
        Me.Btn_d_sv.Name = "Btn_d_sv"
        Me.Btn_d_sv.Size = New System.Drawing.Size(72, 25)
        Me.Btn_d_sv.TabIndex = 6
        Me.Btn_d_sv.Text = "保存"
        '
        'Btn_d_cln
        '
        Me.Btn_d_cln.Enabled = False
        Me.Btn_d_cln.Location = New System.Drawing.Point(352, 20)
        Me.Btn_d_cln.Name = "Btn_d_cln"
        Me.Btn_d_cln.Size = New System.Drawing.Size(72, 25)
        Me.Btn_d_cln.TabIndex = 7
        Me.Btn_d_cln.Text = "清除"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TbDataGridView)
        Me.GroupBox3.Controls.Add(Me.Lb_swh_012)
        Me.GroupBox3.Controls.Add(Me.lb_swh_dx)
        Me.GroupBox3.Controls.Add(Me.lb_swh_zh)
        Me.GroupBox3.Controls.Add(Me.lb_swh_jr)
        Me.GroupBox3.Controls.Add(Me.lb_zshi_sw9)
        Me.GroupBox3.Controls.Add(Me.lb_zshi_sw8)
        Me.GroupBox3.Controls.Add(Me.lb_zshi_sw7)
        Me.GroupBox3.Controls.Add(Me.lb_zshi_sw6)
        Me.GroupBox3.Controls.Add(Me.lb_zshi_sw5)
        Me.GroupBox3.Controls.Add(Me.lb_zshi_sw4)
        Me.GroupBox3.Controls.Add(Me.lb_zshi_sw3)
        Me.GroupBox3.Controls.Add(Me.lb_zshi_sw2)
        Me.GroupBox3.Controls.Add(Me.lb_zshi_sw1)
        Me.GroupBox3.Controls.Add(Me.lb_zshi_sw0)
        Me.GroupBox3.Controls.Add(Me.lb_zshi_swh)
        Me.GroupBox3.Controls.Add(Me.lb_z22)
        Me.GroupBox3.Controls.Add(Me.lb_z21)
        Me.GroupBox3.Controls.Add(Me.lb_z20)
        Me.GroupBox3.Controls.Add(Me.lb_z19)
        Me.GroupBox3.Controls.Add(Me.lb_z18)
        Me.GroupBox3.Controls.Add(Me.lb_z17)
        Me.GroupBox3.Controls.Add(Me.lb_z16)
        Me.GroupBox3.Controls.Add(Me.lb_z15)
        Me.GroupBox3.Controls.Add(Me.lb_z14)
        Me.GroupBox3.Controls.Add(Me.lb_z13)
        Me.GroupBox3.Controls.Add(Me.lb_z12)
        Me.GroupBox3.Controls.Add(Me.lb_z11)
        Me.GroupBox3.Controls.Add(Me.lb_z10)
        Me.GroupBox3.Controls.Add(Me.lb_z09)
        Me.GroupBox3.Controls.Add(Me.lb_z08)
        Me.GroupBox3.Controls.Add(Me.lb_z07)
        Me.GroupBox3.Controls.Add(Me.lb_z06)
        Me.GroupBox3.Controls.Add(Me.lb_z05)
        Me.GroupBox3.Controls.Add(Me.lb_z04)
        Me.GroupBox3.Controls.Add(Me.lb_z03)
        Me.GroupBox3.Controls.Add(Me.lb_z02)
        Me.GroupBox3.Controls.Add(Me.lb_z01)
        Me.GroupBox3.Controls.Add(Me.Lb_zshi_red)
        Me.GroupBox3.Controls.Add(Me.Lb_zshi9)
        Me.GroupBox3.Controls.Add(Me.Lb_zshi8)
        Me.GroupBox3.Controls.Add(Me.Lb_zshi7)
        Me.GroupBox3.Controls.Add(Me.Lb_zshi6)
        Me.GroupBox3.Controls.Add(Me.Lb_zshi5)
        Me.GroupBox3.Controls.Add(Me.Lb_zshi4)
        Me.GroupBox3.Controls.Add(Me.Lb_zshi3)
        Me.GroupBox3.Controls.Add(Me.Lb_zshi2)
        Me.GroupBox3.Controls.Add(Me.Lb_zshi1)
        Me.GroupBox3.Controls.Add(Me.Lb_zshi0)
        Me.GroupBox3.Controls.Add(Me.lb_zshi_hewei)
        Me.GroupBox3.Controls.Add(Me.lb_zshi_012)
        Me.GroupBox3.Controls.Add(Me.Lb_zshi_dx)
        Me.GroupBox3.Controls.Add(Me.lb_zshi_zh)
        Me.GroupBox3.Controls.Add(Me.lb_zshi_jr)
        Me.GroupBox3.Controls.Add(Me.Lb_worry)
        Me.GroupBox3.Controls.Add(Me.lb_d_ctotal)
        Me.GroupBox3.Controls.Add(Me.lb_d_kcnum24)
        Me.GroupBox3.Controls.Add(Me.lb_d_kzuhe3)
        Me.GroupBox3.Controls.Add(Me.lb_d_kzuhe2)
        Me.GroupBox3.Controls.Add(Me.lb_d_kzuhe1)
        Me.GroupBox3.Controls.Add(Me.lb_d_zh_all)
        Me.GroupBox3.Controls.Add(Me.Lb_d_cwei_how)
        Me.GroupBox3.Controls.Add(Me.lb_d_kcwei)
        Me.GroupBox3.Controls.Add(Me.Lb_d_knum_how)
        Me.GroupBox3.Controls.Add(Me.lb_d_knum)
        Me.GroupBox3.Controls.Add(Me.lb_d_k24cha)
        Me.GroupBox3.Controls.Add(Me.lb_d_ksouweihe)
        Me.GroupBox3.Controls.Add(Me.lb_d_khewei)
        Me.GroupBox3.Controls.Add(Me.lb_d_kend)
        Me.GroupBox3.Controls.Add(Me.lb_d_kmiddle)
        Me.GroupBox3.Controls.Add(Me.lb_d_kfirst)
        Me.GroupBox3.Controls.Add(Me.lb_d_cg_all)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 68)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(868, 486)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.Text = "历史数据"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(7, 34)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 16)
        Me.Label1.Text = "期号"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(67, 34)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 16)
        Me.Label2.Text = "开奖号码"
        '
        'lb_d_cg_all
        '
        Me.lb_d_cg_all.Location = New System.Drawing.Point(167, 16)
        Me.lb_d_cg_all.Name = "lb_d_cg_all"
        Me.lb_d_cg_all.Size = New System.Drawing.Size(672, 16)
        Me.lb_d_cg_all.Text = "常规"
        '
        'lb_d_kfirst
        '
        Me.lb_d_kfirst.Location = New System.Drawing.Point(167, 34)
        Me.lb_d_kfirst.Name = "lb_d_kfirst"
        Me.lb_d_kfirst.Size = New System.Drawing.Size(72, 16)
        Me.lb_d_kfirst.Text = "首位"
        '
        'lb_d_kmiddle
        '
        Me.lb_d_kmiddle.Location = New System.Drawing.Point(239, 34)
        Me.lb_d_kmiddle.Name = "lb_d_kmiddle"
        Me.lb_d_kmiddle.Size = New System.Drawing.Size(72, 16)
        Me.lb_d_kmiddle.Text = "中位"
        '
        'lb_d_kend
        '
        Me.lb_d_kend.Location = New System.Drawing.Point(311, 34)
        Me.lb_d_kend.Name = "lb_d_kend"
        Me.lb_d_kend.Size = New System.Drawing.Size(72, 16)
        Me.lb_d_kend.Text = "尾位"
        '
        'lb_d_khewei
        '
        Me.lb_d_khewei.Location = New System.Drawing.Point(383, 34)
        Me.lb_d_khewei.Name = "lb_d_khewei"
        Me.lb_d_khewei.Size = New System.Drawing.Size(72, 16)
        Me.lb_d_khewei.Text = "和尾"
        '
        'lb_d_ksouweihe
        '
        Me.lb_d_ksouweihe.Location = New System.Drawing.Point(455, 34)
        Me.lb_d_ksouweihe.Name = "lb_d_ksouweihe"
        Me.lb_d_ksouweihe.Size = New System.Drawing.Size(72, 16)
        Me.lb_d_ksouweihe.Text = "首尾合"
        '
        'lb_d_k24cha
        '
        Me.lb_d_k24cha.Location = New System.Drawing.Point(527, 34)
        Me.lb_d_k24cha.Name = "lb_d_k24cha"
        Me.lb_d_k24cha.Size = New System.Drawing.Size(72, 16)
        Me.lb_d_k24cha.Text = "二四差"
        '
        'lb_d_knum
        '
        Me.lb_d_knum.Location = New System.Drawing.Point(599, 34)
        Me.lb_d_knum.Name = "lb_d_knum"
        Me.lb_d_knum.Size = New System.Drawing.Size(60, 16)
        Me.lb_d_knum.Text = "杀号"
        '
        'Lb_d_knum_how
        '
        Me.Lb_d_knum_how.Location = New System.Drawing.Point(659, 34)
        Me.Lb_d_knum_how.Name = "Lb_d_knum_how"
        Me.Lb_d_knum_how.Size = New System.Drawing.Size(72, 16)
        Me.Lb_d_knum_how.Text = "中数"
        '
        'lb_d_kcwei
        '
        Me.lb_d_kcwei.Location = New System.Drawing.Point(731, 34)
        Me.lb_d_kcwei.Name = "lb_d_kcwei"
        Me.lb_d_kcwei.Size = New System.Drawing.Size(36, 16)
        Me.lb_d_kcwei.Text = "出尾"
        '
        'Lb_d_cwei_how
        '
        Me.Lb_d_cwei_how.Location = New System.Drawing.Point(767, 34)
        Me.Lb_d_cwei_how.Name = "Lb_d_cwei_how"
        Me.Lb_d_cwei_how.Size = New System.Drawing.Size(72, 16)
        Me.Lb_d_cwei_how.Text = "中数"
        '
        'lb_d_zh_all
        '
        Me.lb_d_zh_all.Location = New System.Drawing.Point(167, 16)
        Me.lb_d_zh_all.Name = "lb_d_zh_all"
        Me.lb_d_zh_all.Size = New System.Drawing.Size(504, 16)
        Me.lb_d_zh_all.Text = "组合"
        Me.lb_d_zh_all.Visible = False
        '
        'lb_d_kzuhe1
        '
        Me.lb_d_kzuhe1.Location = New System.Drawing.Point(167, 34)
        Me.lb_d_kzuhe1.Name = "lb_d_kzuhe1"
        Me.lb_d_kzuhe1.Size = New System.Drawing.Size(72, 16)
        Me.lb_d_kzuhe1.Text = "组合A"
        Me.lb_d_kzuhe1.Visible = False
        '
        'lb_d_kzuhe2
        '
        Me.lb_d_kzuhe2.Location = New System.Drawing.Point(239, 34)
        Me.lb_d_kzuhe2.Name = "lb_d_kzuhe2"
        Me.lb_d_kzuhe2.Size = New System.Drawing.Size(72, 16)
        Me.lb_d_kzuhe2.Text = "组合B"
        Me.lb_d_kzuhe2.Visible = False
        '
        'lb_d_kzuhe3
        '
        Me.lb_d_kzuhe3.Location = New System.Drawing.Point(311, 34)
        Me.lb_d_kzuhe3.Name = "lb_d_kzuhe3"
        Me.lb_d_kzuhe3.Size = New System.Drawing.Size(72, 16)
        Me.lb_d_kzuhe3.Text = "组合C"
        Me.lb_d_kzuhe3.Visible = False
        '
        'lb_d_kcnum24
        '
        Me.lb_d_kcnum24.Location = New System.Drawing.Point(383, 34)
        Me.lb_d_kcnum24.Name = "lb_d_kcnum24"
        Me.lb_d_kcnum24.Size = New System.Drawing.Size(180, 16)
        Me.lb_d_kcnum24.Text = "出号"
        Me.lb_d_kcnum24.Visible = False
        '
        'lb_d_ctotal
        '
        Me.lb_d_ctotal.Location = New System.Drawing.Point(563, 34)
        Me.lb_d_ctotal.Name = "lb_d_ctotal"
        Me.lb_d_ctotal.Size = New System.Drawing.Size(72, 16)
        Me.lb_d_ctotal.Text = "中数"
        Me.lb_d_ctotal.Visible = False
        '
        'Lb_worry
        '
        Me.Lb_worry.Location = New System.Drawing.Point(635, 34)
        Me.Lb_worry.Name = "Lb_worry"
        Me.Lb_worry.Size = New System.Drawing.Size(36, 16)
        Me.Lb_worry.Text = "错数"
        Me.Lb_worry.Visible = False
        '
        'lb_zshi_jr
        '
        Me.lb_zshi_jr.Location = New System.Drawing.Point(167, 16)
        Me.lb_zshi_jr.Name = "lb_zshi_jr"
        Me.lb_zshi_jr.Size = New System.Drawing.Size(44, 34)
        Me.lb_zshi_jr.Text = "奇偶"
        Me.lb_zshi_jr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_zshi_jr.Visible = False
        '
        'lb_zshi_zh
        '
        Me.lb_zshi_zh.Location = New System.Drawing.Point(211, 16)
        Me.lb_zshi_zh.Name = "lb_zshi_zh"
        Me.lb_zshi_zh.Size = New System.Drawing.Size(44, 34)
        Me.lb_zshi_zh.Text = "质合"
        Me.lb_zshi_zh.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_zshi_zh.Visible = False
        '
        'Lb_zshi_dx
        '
        Me.Lb_zshi_dx.Location = New System.Drawing.Point(255, 16)
        Me.Lb_zshi_dx.Name = "Lb_zshi_dx"
        Me.Lb_zshi_dx.Size = New System.Drawing.Size(44, 34)
        Me.Lb_zshi_dx.Text = "大小"
        Me.Lb_zshi_dx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lb_zshi_dx.Visible = False
        '
        'lb_zshi_012
        '
        Me.lb_zshi_012.Location = New System.Drawing.Point(299, 16)
        Me.lb_zshi_012.Name = "lb_zshi_012"
        Me.lb_zshi_012.Size = New System.Drawing.Size(66, 34)
        Me.lb_zshi_012.Text = "012路"
        Me.lb_zshi_012.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_zshi_012.Visible = False
        '
        'lb_zshi_hewei
        '
        Me.lb_zshi_hewei.Location = New System.Drawing.Point(365, 16)
        Me.lb_zshi_hewei.Name = "lb_zshi_hewei"
        Me.lb_zshi_hewei.Size = New System.Drawing.Size(220, 16)
        Me.lb_zshi_hewei.Text = "和尾"
        Me.lb_zshi_hewei.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_zshi_hewei.Visible = False
        '
        'Lb_zshi0
        '
        Me.Lb_zshi0.Location = New System.Drawing.Point(365, 34)
        Me.Lb_zshi0.Name = "Lb_zshi0"
        Me.Lb_zshi0.Size = New System.Drawing.Size(22, 16)
        Me.Lb_zshi0.Text = "0"
        Me.Lb_zshi0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lb_zshi0.Visible = False
        '
        'Lb_zshi1
        '
        Me.Lb_zshi1.Location = New System.Drawing.Point(387, 34)
        Me.Lb_zshi1.Name = "Lb_zshi1"
        Me.Lb_zshi1.Size = New System.Drawing.Size(22, 16)
        Me.Lb_zshi1.Text = "1"
        Me.Lb_zshi1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lb_zshi1.Visible = False
        '
        'Lb_zshi2
        '
        Me.Lb_zshi2.Location = New System.Drawing.Point(409, 34)
        Me.Lb_zshi2.Name = "Lb_zshi2"
        Me.Lb_zshi2.Size = New System.Drawing.Size(22, 16)
        Me.Lb_zshi2.Text = "2"
        Me.Lb_zshi2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lb_zshi2.Visible = False
        '
        'Lb_zshi3
        '
        Me.Lb_zshi3.Location = New System.Drawing.Point(431, 34)
        Me.Lb_zshi3.Name = "Lb_zshi3"
        Me.Lb_zshi3.Size = New System.Drawing.Size(22, 16)
        Me.Lb_zshi3.Text = "3"
        Me.Lb_zshi3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lb_zshi3.Visible = False
        '
        'Lb_zshi4
        '
        Me.Lb_zshi4.Location = New System.Drawing.Point(453, 34)
        Me.Lb_zshi4.Name = "Lb_zshi4"
        Me.Lb_zshi4.Size = New System.Drawing.Size(22, 16)
        Me.Lb_zshi4.Text = "4"
        Me.Lb_zshi4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lb_zshi4.Visible = False
        '
        'Lb_zshi5
        '
        Me.Lb_zshi5.Location = New System.Drawing.Point(475, 34)
        Me.Lb_zshi5.Name = "Lb_zshi5"
        Me.Lb_zshi5.Size = New System.Drawing.Size(22, 16)
        Me.Lb_zshi5.Text = "5"
        Me.Lb_zshi5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lb_zshi5.Visible = False
        '
        'Lb_zshi6
        '
        Me.Lb_zshi6.Location = New System.Drawing.Point(497, 34)
        Me.Lb_zshi6.Name = "Lb_zshi6"
        Me.Lb_zshi6.Size = New System.Drawing.Size(22, 16)
        Me.Lb_zshi6.Text = "6"
        Me.Lb_zshi6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lb_zshi6.Visible = False
        '
        'Lb_zshi7
        '
        Me.Lb_zshi7.Location = New System.Drawing.Point(519, 34)
        Me.Lb_zshi7.Name = "Lb_zshi7"
        Me.Lb_zshi7.Size = New System.Drawing.Size(22, 16)
        Me.Lb_zshi7.Text = "7"
        Me.Lb_zshi7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lb_zshi7.Visible = False
        '
        'Lb_zshi8
        '
        Me.Lb_zshi8.Location = New System.Drawing.Point(541, 34)
        Me.Lb_zshi8.Name = "Lb_zshi8"
        Me.Lb_zshi8.Size = New System.Drawing.Size(22, 16)
        Me.Lb_zshi8.Text = "8"
        Me.Lb_zshi8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lb_zshi8.Visible = False
        '
        'Lb_zshi9
        '
        Me.Lb_zshi9.Location = New System.Drawing.Point(563, 34)
        Me.Lb_zshi9.Name = "Lb_zshi9"
        Me.Lb_zshi9.Size = New System.Drawing.Size(22, 16)
        Me.Lb_zshi9.Text = "9"
        Me.Lb_zshi9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lb_zshi9.Visible = False
        '
        'Lb_zshi_red
        '
        Me.Lb_zshi_red.Location = New System.Drawing.Point(167, 16)
        Me.Lb_zshi_red.Name = "Lb_zshi_red"
        Me.Lb_zshi_red.Size = New System.Drawing.Size(484, 16)
        Me.Lb_zshi_red.Text = "遗漏"
        Me.Lb_zshi_red.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lb_zshi_red.Visible = False
        '
        'lb_z01
        '
        Me.lb_z01.Location = New System.Drawing.Point(167, 34)
        Me.lb_z01.Name = "lb_z01"
        Me.lb_z01.Size = New System.Drawing.Size(22, 16)
        Me.lb_z01.Text = "01"
        Me.lb_z01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_z01.Visible = False
        '
        'lb_z02
        '
        Me.lb_z02.Location = New System.Drawing.Point(189, 34)
        Me.lb_z02.Name = "lb_z02"
        Me.lb_z02.Size = New System.Drawing.Size(22, 16)
        Me.lb_z02.Text = "02"
        Me.lb_z02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_z02.Visible = False
        '
        'lb_z03
        '
        Me.lb_z03.Location = New System.Drawing.Point(211, 34)
        Me.lb_z03.Name = "lb_z03"
        Me.lb_z03.Size = New System.Drawing.Size(22, 16)
        Me.lb_z03.Text = "03"
        Me.lb_z03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_z03.Visible = False
        '
        'lb_z04
        '
        Me.lb_z04.Location = New System.Drawing.Point(233, 34)
        Me.lb_z04.Name = "lb_z04"
        Me.lb_z04.Size = New System.Drawing.Size(22, 16)
        Me.lb_z04.Text = "04"
        Me.lb_z04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_z04.Visible = False
        '
        'lb_z05
        '
        Me.lb_z05.Location = New System.Drawing.Point(255, 34)
        Me.lb_z05.Name = "lb_z05"
        Me.lb_z05.Size = New System.Drawing.Size(22, 16)
        Me.lb_z05.Text = "05"
        Me.lb_z05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_z05.Visible = False
        '
        'lb_z06
        '
        Me.lb_z06.Location = New System.Drawing.Point(277, 34)
        Me.lb_z06.Name = "lb_z06"
        Me.lb_z06.Size = New System.Drawing.Size(22, 16)
        Me.lb_z06.Text = "06"
        Me.lb_z06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_z06.Visible = False
        '
        'lb_z07
        '
        Me.lb_z07.Location = New System.Drawing.Point(299, 34)
        Me.lb_z07.Name = "lb_z07"
        Me.lb_z07.Size = New System.Drawing.Size(22, 16)
        Me.lb_z07.Text = "07"
        Me.lb_z07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_z07.Visible = False
        '
        'lb_z08
        '
        Me.lb_z08.Location = New System.Drawing.Point(321, 34)
        Me.lb_z08.Name = "lb_z08"
        Me.lb_z08.Size = New System.Drawing.Size(22, 16)
        Me.lb_z08.Text = "08"
        Me.lb_z08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_z08.Visible = False
        '
        'lb_z09
        '
        Me.lb_z09.Location = New System.Drawing.Point(343, 34)
        Me.lb_z09.Name = "lb_z09"
        Me.lb_z09.Size = New System.Drawing.Size(22, 16)
        Me.lb_z09.Text = "09"
        Me.lb_z09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_z09.Visible = False
        '
        'lb_z10
        '
        Me.lb_z10.Location = New System.Drawing.Point(365, 34)
        Me.lb_z10.Name = "lb_z10"
        Me.lb_z10.Size = New System.Drawing.Size(22, 16)
        Me.lb_z10.Text = "10"
        Me.lb_z10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_z10.Visible = False
        '
        'lb_z11
        '
        Me.lb_z11.Location = New System.Drawing.Point(387, 34)
        Me.lb_z11.Name = "lb_z11"
        Me.lb_z11.Size = New System.Drawing.Size(22, 16)
        Me.lb_z11.Text = "11"
        Me.lb_z11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_z11.Visible = False
        '
        'lb_z12
        '
        Me.lb_z12.Location = New System.Drawing.Point(409, 34)
        Me.lb_z12.Name = "lb_z12"
        Me.lb_z12.Size = New System.Drawing.Size(22, 16)
        Me.lb_z12.Text = "12"
        Me.lb_z12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_z12.Visible = False
        '
        'lb_z13
        '
        Me.lb_z13.Location = New System.Drawing.Point(431, 34)
        Me.lb_z13.Name = "lb_z13"
        Me.lb_z13.Size = New System.Drawing.Size(22, 16)
        Me.lb_z13.Text = "13"
        Me.lb_z13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_z13.Visible = False
        '
        'lb_z14
        '
        Me.lb_z14.Location = New System.Drawing.Point(453, 34)
        Me.lb_z14.Name = "lb_z14"
        Me.lb_z14.Size = New System.Drawing.Size(22, 16)
        Me.lb_z14.Text = "14"
        Me.lb_z14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_z14.Visible = False
        '
        'lb_z15
        '
        Me.lb_z15.Location = New System.Drawing.Point(475, 34)
        Me.lb_z15.Name = "lb_z15"
        Me.lb_z15.Size = New System.Drawing.Size(22, 16)
        Me.lb_z15.Text = "15"
        Me.lb_z15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_z15.Visible = False
        '
        'lb_z16
        '
        Me.lb_z16.Location = New System.Drawing.Point(497, 34)
        Me.lb_z16.Name = "lb_z16"
        Me.lb_z16.Size = New System.Drawing.Size(22, 16)
        Me.lb_z16.Text = "16"
        Me.lb_z16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_z16.Visible = False
        '
        'lb_z17
        '
        Me.lb_z17.Location = New System.Drawing.Point(519, 34)
        Me.lb_z17.Name = "lb_z17"
        Me.lb_z17.Size = New System.Drawing.Size(22, 16)
        Me.lb_z17.Text = "17"
        Me.lb_z17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_z17.Visible = False
        '
        'lb_z18
        '
        Me.lb_z18.Location = New System.Drawing.Point(541, 34)
        Me.lb_z18.Name = "lb_z18"
        Me.lb_z18.Size = New System.Drawing.Size(22, 16)
        Me.lb_z18.Text = "18"
        Me.lb_z18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_z18.Visible = False
        '
        'lb_z19
        '
        Me.lb_z19.Location = New System.Drawing.Point(563, 34)
        Me.lb_z19.Name = "lb_z19"
        Me.lb_z19.Size = New System.Drawing.Size(22, 16)
        Me.lb_z19.Text = "19"
        Me.lb_z19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_z19.Visible = False
        '
        'lb_z20
        '
        Me.lb_z20.Location = New System.Drawing.Point(585, 34)
        Me.lb_z20.Name = "lb_z20"
        Me.lb_z20.Size = New System.Drawing.Size(22, 16)
        Me.lb_z20.Text = "20"
        Me.lb_z20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_z20.Visible = False
        '
        'lb_z21
        '
        Me.lb_z21.Location = New System.Drawing.Point(607, 34)
        Me.lb_z21.Name = "lb_z21"
        Me.lb_z21.Size = New System.Drawing.Size(22, 16)
        Me.lb_z21.Text = "21"
        Me.lb_z21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_z21.Visible = False
        '
        'lb_z22
        '
        Me.lb_z22.Location = New System.Drawing.Point(629, 34)
        Me.lb_z22.Name = "lb_z22"
        Me.lb_z22.Size = New System.Drawing.Size(22, 16)
        Me.lb_z22.Text = "22"
        Me.lb_z22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_z22.Visible = False
        '
        'lb_zshi_swh
        '
        Me.lb_zshi_swh.Location = New System.Drawing.Point(167, 16)
        Me.lb_zshi_swh.Name = "lb_zshi_swh"
        Me.lb_zshi_swh.Size = New System.Drawing.Size(220, 16)
        Me.lb_zshi_swh.Text = "首尾合"
        Me.lb_zshi_swh.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_zshi_swh.Visible = False
        '
        'lb_zshi_sw0
        '
        Me.lb_zshi_sw0.Location = New System.Drawing.Point(167, 34)
        Me.lb_zshi_sw0.Name = "lb_zshi_sw0"
        Me.lb_zshi_sw0.Size = New System.Drawing.Size(22, 16)
        Me.lb_zshi_sw0.Text = "0"
        Me.lb_zshi_sw0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_zshi_sw0.Visible = False
        '
        'lb_zshi_sw1
        '
        Me.lb_zshi_sw1.Location = New System.Drawing.Point(189, 34)
        Me.lb_zshi_sw1.Name = "lb_zshi_sw1"
        Me.lb_zshi_sw1.Size = New System.Drawing.Size(22, 16)
        Me.lb_zshi_sw1.Text = "1"
        Me.lb_zshi_sw1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_zshi_sw1.Visible = False
        '
        'lb_zshi_sw2
        '
        Me.lb_zshi_sw2.Location = New System.Drawing.Point(211, 34)
        Me.lb_zshi_sw2.Name = "lb_zshi_sw2"
        Me.lb_zshi_sw2.Size = New System.Drawing.Size(22, 16)
        Me.lb_zshi_sw2.Text = "2"
        Me.lb_zshi_sw2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_zshi_sw2.Visible = False
        '
        'lb_zshi_sw3
        '
        Me.lb_zshi_sw3.Location = New System.Drawing.Point(233, 34)
        Me.lb_zshi_sw3.Name = "lb_zshi_sw3"
        Me.lb_zshi_sw3.Size = New System.Drawing.Size(22, 16)
        Me.lb_zshi_sw3.Text = "3"
        Me.lb_zshi_sw3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_zshi_sw3.Visible = False
        '
        'lb_zshi_sw4
        '
        Me.lb_zshi_sw4.Location = New System.Drawing.Point(255, 34)
        Me.lb_zshi_sw4.Name = "lb_zshi_sw4"
        Me.lb_zshi_sw4.Size = New System.Drawing.Size(22, 16)
        Me.lb_zshi_sw4.Text = "4"
        Me.lb_zshi_sw4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_zshi_sw4.Visible = False
        '
        'lb_zshi_sw5
        '
        Me.lb_zshi_sw5.Location = New System.Drawing.Point(277, 34)
        Me.lb_zshi_sw5.Name = "lb_zshi_sw5"
        Me.lb_zshi_sw5.Size = New System.Drawing.Size(22, 16)
        Me.lb_zshi_sw5.Text = "5"
        Me.lb_zshi_sw5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_zshi_sw5.Visible = False
        '
        'lb_zshi_sw6
        '
        Me.lb_zshi_sw6.Location = New System.Drawing.Point(299, 34)
        Me.lb_zshi_sw6.Name = "lb_zshi_sw6"
        Me.lb_zshi_sw6.Size = New System.Drawing.Size(22, 16)
        Me.lb_zshi_sw6.Text = "6"
        Me.lb_zshi_sw6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_zshi_sw6.Visible = False
        '
        'lb_zshi_sw7
        '
        Me.lb_zshi_sw7.Location = New System.Drawing.Point(321, 34)
        Me.lb_zshi_sw7.Name = "lb_zshi_sw7"
        Me.lb_zshi_sw7.Size = New System.Drawing.Size(22, 16)
        Me.lb_zshi_sw7.Text = "7"
        Me.lb_zshi_sw7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_zshi_sw7.Visible = False
        '
        'lb_zshi_sw8
        '
        Me.lb_zshi_sw8.Location = New System.Drawing.Point(343, 34)
        Me.lb_zshi_sw8.Name = "lb_zshi_sw8"
        Me.lb_zshi_sw8.Size = New System.Drawing.Size(22, 16)
        Me.lb_zshi_sw8.Text = "8"
        Me.lb_zshi_sw8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_zshi_sw8.Visible = False
        '
        'lb_zshi_sw9
        '
        Me.lb_zshi_sw9.Location = New System.Drawing.Point(365, 34)
        Me.lb_zshi_sw9.Name = "lb_zshi_sw9"
        Me.lb_zshi_sw9.Size = New System.Drawing.Size(22, 16)
        Me.lb_zshi_sw9.Text = "9"
        Me.lb_zshi_sw9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_zshi_sw9.Visible = False
        '
        'lb_swh_jr
        '
        Me.lb_swh_jr.Location = New System.Drawing.Point(387, 16)
        Me.lb_swh_jr.Name = "lb_swh_jr"
        Me.lb_swh_jr.Size = New System.Drawing.Size(44, 34)
        Me.lb_swh_jr.Text = "奇偶"
        Me.lb_swh_jr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_swh_jr.Visible = False
        '
        'lb_swh_zh
        '
        Me.lb_swh_zh.Location = New System.Drawing.Point(431, 16)
        Me.lb_swh_zh.Name = "lb_swh_zh"
        Me.lb_swh_zh.Size = New System.Drawing.Size(44, 34)
        Me.lb_swh_zh.Text = "质合"
        Me.lb_swh_zh.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_swh_zh.Visible = False
        '
        'lb_swh_dx
        '
        Me.lb_swh_dx.Location = New System.Drawing.Point(475, 16)
        Me.lb_swh_dx.Name = "lb_swh_dx"
        Me.lb_swh_dx.Size = New System.Drawing.Size(44, 34)
        Me.lb_swh_dx.Text = "大小"
        Me.lb_swh_dx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_swh_dx.Visible = False
        '
        'Lb_swh_012
        '
        Me.Lb_swh_012.Location = New System.Drawing.Point(519, 16)
        Me.Lb_swh_012.Name = "Lb_swh_012"
        Me.Lb_swh_012.Size = New System.Drawing.Size(66, 34)
        Me.Lb_swh_012.Text = "012路"
        Me.Lb_swh_012.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lb_swh_012.Visible = False
        '
        'TbDataGridView
        '
        Me.TbDataGridView.AllowUserToAddRows = False
        Me.TbDataGridView.AllowUserToDeleteRows = False
        Me.TbDataGridView.AllowUserToResizeColumns = False
        Me.TbDataGridView.AllowUserToResizeRows = False
        Me.TbDataGridView.ColumnHeadersVisible = False
        Me.TbDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SnIDDataGridViewTextBoxColumn, Me.AwardDataGridViewTextBoxColumn, Me.KfirstDataGridViewTextBoxColumn, Me.YnkfirstDataGridViewTextBoxColumn, Me.KmiddleDataGridViewTextBoxColumn, Me.YnkmiddleDataGridViewTextBoxColumn, Me.KendDataGridViewTextBoxColumn, Me.YnkendDataGridViewTextBoxColumn, Me.KheweiDataGridViewTextBoxColumn, Me.YnkheweiDataGridViewTextBoxColumn, Me.KsouweiheDataGridViewTextBoxColumn, Me.YnksouweiheDataGridViewTextBoxColumn, Me.K24chaDataGridViewTextBoxColumn, Me.Yn24chaDataGridViewTextBoxColumn, Me.knums, Me.knum_how, Me.yn_knums, Me.CweiDataGridViewTextBoxColumn, Me.howwei, Me.YncweiDataGridViewTextBoxColumn, Me.Kzuhe1DataGridViewTextBoxColumn, Me.Ynkzuhe1DataGridViewTextBoxColumn, Me.Kzuhe2DataGridViewTextBoxColumn, Me.Ynkzuhe2DataGridViewTextBoxColumn, Me.Kzuhe3DataGridViewTextBoxColumn, Me.Ynkzuhe3DataGridViewTextBoxColumn, Me.ComenumDataGridViewTextBoxColumn, Me.CnumsDataGridViewTextBoxColumn, Me.YncomenumDataGridViewTextBoxColumn, Me.WorrytotalDataGridViewTextBoxColumn, Me.jr_j, Me.jr_r, Me.zh_z, Me.zh_h, Me.dx_d, Me.dx_x, Me.k_012_0, Me.k_012_1, Me.k_012_2, Me.h0, Me.h1, Me.h2, Me.h3, Me.h4, Me.h5, Me.h6, Me.h7, Me.h8, Me.h9, Me.z1, Me.z2, Me.z3, Me.z4, Me.z5, Me.z6, Me.z7, Me.z8, Me.z9, Me.z10, Me.z11, Me.z12, Me.z13, Me.z14, Me.z15, Me.z16, Me.z17, Me.z18, Me.z19, Me.z20, Me.z21, Me.z22, Me.sw0, Me.sw1, Me.sw2, Me.sw3, Me.sw4, Me.sw5, Me.sw6, Me.sw7, Me.sw8, Me.sw9, Me.sw_j, Me.sw_r, Me.sw_z, Me.sw_h, Me.sw_d, Me.sw_x, Me.sw_0, Me.sw_1, Me.sw_2})
        Me.TbDataGridView.DataSource = Me.TbBindingSource
        Me.TbDataGridView.Location = New System.Drawing.Point(6, 52)
        Me.TbDataGridView.Name = "TbDataGridView"
        Me.TbDataGridView.ReadOnly = True
        Me.TbDataGridView.RowHeadersVisible = False
        Me.TbDataGridView.Size = New System.Drawing.Size(856, 428)
        Me.TbDataGridView.TabIndex = 0
        '
        'SnIDDataGridViewTextBoxColumn
        '
        Me.SnIDDataGridViewTextBoxColumn.DataPropertyName = "snID"
        Me.SnIDDataGridViewTextBoxColumn.HeaderText = "snID"
        Me.SnIDDataGridViewTextBoxColumn.Name = "SnIDDataGridViewTextBoxColumn"
        Me.SnIDDataGridViewTextBoxColumn.Width = 60
        '
        'AwardDataGridViewTextBoxColumn
        '
        Me.AwardDataGridViewTextBoxColumn.DataPropertyName = "award"
        Me.AwardDataGridViewTextBoxColumn.HeaderText = "award"
        Me.AwardDataGridViewTextBoxColumn.Name = "AwardDataGridViewTextBoxColumn"
        Me.AwardDataGridViewTextBoxColumn.Width = 100
        '
        'KfirstDataGridViewTextBoxColumn
        '
        Me.KfirstDataGridViewTextBoxColumn.DataPropertyName = "kfirst"
        Me.KfirstDataGridViewTextBoxColumn.HeaderText = "kfirst"
        Me.KfirstDataGridViewTextBoxColumn.Name = "KfirstDataGridViewTextBoxColumn"
        Me.KfirstDataGridViewTextBoxColumn.Width = 36
        '
        'YnkfirstDataGridViewTextBoxColumn
        '
        Me.YnkfirstDataGridViewTextBoxColumn.DataPropertyName = "yn_kfirst"
        Me.YnkfirstDataGridViewTextBoxColumn.HeaderText = "yn_kfirst"
        Me.YnkfirstDataGridViewTextBoxColumn.Name = "YnkfirstDataGridViewTextBoxColumn"
        Me.YnkfirstDataGridViewTextBoxColumn.Width = 36
        '
        'KmiddleDataGridViewTextBoxColumn
        '
        Me.KmiddleDataGridViewTextBoxColumn.DataPropertyName = "kmiddle"
        Me.KmiddleDataGridViewTextBoxColumn.HeaderText = "kmiddle"
        Me.KmiddleDataGridViewTextBoxColumn.Name = "KmiddleDataGridViewTextBoxColumn"
        Me.KmiddleDataGridViewTextBoxColumn.Width = 36
        '
        'YnkmiddleDataGridViewTextBoxColumn
        '
        Me.YnkmiddleDataGridViewTextBoxColumn.DataPropertyName = "yn_kmiddle"
        Me.YnkmiddleDataGridViewTextBoxColumn.HeaderText = "yn_kmiddle"
        Me.YnkmiddleDataGridViewTextBoxColumn.Name = "YnkmiddleDataGridViewTextBoxColumn"
        Me.YnkmiddleDataGridViewTextBoxColumn.Width = 36
        '
        'KendDataGridViewTextBoxColumn
        '
        Me.KendDataGridViewTextBoxColumn.DataPropertyName = "kend"
        Me.KendDataGridViewTextBoxColumn.HeaderText = "kend"
        Me.KendDataGridViewTextBoxColumn.Name = "KendDataGridViewTextBoxColumn"
        Me.KendDataGridViewTextBoxColumn.Width = 36
        '
        'YnkendDataGridViewTextBoxColumn
        '
        Me.YnkendDataGridViewTextBoxColumn.DataPropertyName = "yn_kend"
        Me.YnkendDataGridViewTextBoxColumn.HeaderText = "yn_kend"
        Me.YnkendDataGridViewTextBoxColumn.Name = "YnkendDataGridViewTextBoxColumn"
        Me.YnkendDataGridViewTextBoxColumn.Width = 36
        '
        'KheweiDataGridViewTextBoxColumn
        '
        Me.KheweiDataGridViewTextBoxColumn.DataPropertyName = "khewei"
        Me.KheweiDataGridViewTextBoxColumn.HeaderText = "khewei"
        Me.KheweiDataGridViewTextBoxColumn.Name = "KheweiDataGridViewTextBoxColumn"
        Me.KheweiDataGridViewTextBoxColumn.Width = 36
        '
        'YnkheweiDataGridViewTextBoxColumn
        '
        Me.YnkheweiDataGridViewTextBoxColumn.DataPropertyName = "yn_khewei"
        Me.YnkheweiDataGridViewTextBoxColumn.HeaderText = "yn_khewei"
        Me.YnkheweiDataGridViewTextBoxColumn.Name = "YnkheweiDataGridViewTextBoxColumn"
        Me.YnkheweiDataGridViewTextBoxColumn.Width = 36
        '
        'KsouweiheDataGridViewTextBoxColumn
        '
        Me.KsouweiheDataGridViewTextBoxColumn.DataPropertyName = "ksouweihe"
        Me.KsouweiheDataGridViewTextBoxColumn.HeaderText = "ksouweihe"
        Me.KsouweiheDataGridViewTextBoxColumn.Name = "KsouweiheDataGridViewTextBoxColumn"
        Me.KsouweiheDataGridViewTextBoxColumn.Width = 36
        '
        'YnksouweiheDataGridViewTextBoxColumn
        '
        Me.YnksouweiheDataGridViewTextBoxColumn.DataPropertyName = "yn_ksouweihe"
        Me.YnksouweiheDataGridViewTextBoxColumn.HeaderText = "yn_ksouweihe"
        Me.YnksouweiheDataGridViewTextBoxColumn.Name = "YnksouweiheDataGridViewTextBoxColumn"
        Me.YnksouweiheDataGridViewTextBoxColumn.Width = 36
        '
        'K24chaDataGridViewTextBoxColumn
        '
        Me.K24chaDataGridViewTextBoxColumn.DataPropertyName = "k24cha"
        Me.K24chaDataGridViewTextBoxColumn.HeaderText = "k24cha"
        Me.K24chaDataGridViewTextBoxColumn.Name = "K24chaDataGridViewTextBoxColumn"
        Me.K24chaDataGridViewTextBoxColumn.Width = 36
        '
        'Yn24chaDataGridViewTextBoxColumn
        '
        Me.Yn24chaDataGridViewTextBoxColumn.DataPropertyName = "yn_24cha"
        Me.Yn24chaDataGridViewTextBoxColumn.HeaderText = "yn_24cha"
        Me.Yn24chaDataGridViewTextBoxColumn.Name = "Yn24chaDataGridViewTextBoxColumn"
        Me.Yn24chaDataGridViewTextBoxColumn.Width = 36
        '
        'knums
        '
        Me.knums.DataPropertyName = "knums"
        Me.knums.HeaderText = "knums"
        Me.knums.Name = "knums"
        Me.knums.Width = 60
        '
        'knum_how
        '
        Me.knum_how.DataPropertyName = "knum_how"
        Me.knum_how.HeaderText = "knum_how"
        Me.knum_how.Name = "knum_how"
        Me.knum_how.Width = 36
        '
        'yn_knums
        '
        Me.yn_knums.DataPropertyName = "yn_knums"
        Me.yn_knums.HeaderText = "yn_knums"
        Me.yn_knums.Name = "yn_knums"
        Me.yn_knums.Width = 36
        '
        'CweiDataGridViewTextBoxColumn
        '
        Me.CweiDataGridViewTextBoxColumn.DataPropertyName = "cwei"
        Me.CweiDataGridViewTextBoxColumn.HeaderText = "cwei"
        Me.CweiDataGridViewTextBoxColumn.Name = "CweiDataGridViewTextBoxColumn"
        Me.CweiDataGridViewTextBoxColumn.Width = 36
        '
        'howwei
        '
        Me.howwei.DataPropertyName = "howwei"
        Me.howwei.HeaderText = "howwei"
        Me.howwei.Name = "howwei"
        Me.howwei.Width = 36
        '
        'YncweiDataGridViewTextBoxColumn
        '
        Me.YncweiDataGridViewTextBoxColumn.DataPropertyName = "yn_cwei"
        Me.YncweiDataGridViewTextBoxColumn.HeaderText = "yn_cwei"
        Me.YncweiDataGridViewTextBoxColumn.Name = "YncweiDataGridViewTextBoxColumn"
        Me.YncweiDataGridViewTextBoxColumn.Width = 36
        '
        'Kzuhe1DataGridViewTextBoxColumn
        '
        Me.Kzuhe1DataGridViewTextBoxColumn.DataPropertyName = "kzuhe1"
        Me.Kzuhe1DataGridViewTextBoxColumn.HeaderText = "kzuhe1"
        Me.Kzuhe1DataGridViewTextBoxColumn.Name = "Kzuhe1DataGridViewTextBoxColumn"
        Me.Kzuhe1DataGridViewTextBoxColumn.Visible = False
        Me.Kzuhe1DataGridViewTextBoxColumn.Width = 36
        '
        'Ynkzuhe1DataGridViewTextBoxColumn
        '
        Me.Ynkzuhe1DataGridViewTextBoxColumn.DataPropertyName = "yn_kzuhe1"
        Me.Ynkzuhe1DataGridViewTextBoxColumn.HeaderText = "yn_kzuhe1"
        Me.Ynkzuhe1DataGridViewTextBoxColumn.Name = "Ynkzuhe1DataGridViewTextBoxColumn"
        Me.Ynkzuhe1DataGridViewTextBoxColumn.Visible = False
        Me.Ynkzuhe1DataGridViewTextBoxColumn.Width = 36
        '
        'Kzuhe2DataGridViewTextBoxColumn
        '
        Me.Kzuhe2DataGridViewTextBoxColumn.DataPropertyName = "kzuhe2"
        Me.Kzuhe2DataGridViewTextBoxColumn.HeaderText = "kzuhe2"
        Me.Kzuhe2DataGridViewTextBoxColumn.Name = "Kzuhe2DataGridViewTextBoxColumn"
        Me.Kzuhe2DataGridViewTextBoxColumn.Visible = False
        Me.Kzuhe2DataGridViewTextBoxColumn.Width = 36
        '
        'Ynkzuhe2DataGridViewTextBoxColumn
        '
        Me.Ynkzuhe2DataGridViewTextBoxColumn.DataPropertyName = "yn_kzuhe2"
        Me.Ynkzuhe2DataGridViewTextBoxColumn.HeaderText = "yn_kzuhe2"
        Me.Ynkzuhe2DataGridViewTextBoxColumn.Name = "Ynkzuhe2DataGridViewTextBoxColumn"
        Me.Ynkzuhe2DataGridViewTextBoxColumn.Visible = False
        Me.Ynkzuhe2DataGridViewTextBoxColumn.Width = 36
        '
        'Kzuhe3DataGridViewTextBoxColumn
        '
        Me.Kzuhe3DataGridViewTextBoxColumn.DataPropertyName = "kzuhe3"
        Me.Kzuhe3DataGridViewTextBoxColumn.HeaderText = "kzuhe3"
        Me.Kzuhe3DataGridViewTextBoxColumn.Name = "Kzuhe3DataGridViewTextBoxColumn"
        Me.Kzuhe3DataGridViewTextBoxColumn.Visible = False
        Me.Kzuhe3DataGridViewTextBoxColumn.Width = 36
        '
        'Ynkzuhe3DataGridViewTextBoxColumn
        '
        Me.Ynkzuhe3DataGridViewTextBoxColumn.DataPropertyName = "yn_kzuhe3"
        Me.Ynkzuhe3DataGridViewTextBoxColumn.HeaderText = "yn_kzuhe3"
        Me.Ynkzuhe3DataGridViewTextBoxColumn.Name = "Ynkzuhe3DataGridViewTextBoxColumn"
        Me.Ynkzuhe3DataGridViewTextBoxColumn.Visible = False
        Me.Ynkzuhe3DataGridViewTextBoxColumn.Width = 36
        '
        'ComenumDataGridViewTextBoxColumn
        '
        Me.ComenumDataGridViewTextBoxColumn.DataPropertyName = "comenum"
        Me.ComenumDataGridViewTextBoxColumn.HeaderText = "comenum"
        Me.ComenumDataGridViewTextBoxColumn.Name = "ComenumDataGridViewTextBoxColumn"
        Me.ComenumDataGridViewTextBoxColumn.Visible = False
        Me.ComenumDataGridViewTextBoxColumn.Width = 180
        '
        'CnumsDataGridViewTextBoxColumn
        '
        Me.CnumsDataGridViewTextBoxColumn.DataPropertyName = "cnums"
        Me.CnumsDataGridViewTextBoxColumn.HeaderText = "cnums"
        Me.CnumsDataGridViewTextBoxColumn.Name = "CnumsDataGridViewTextBoxColumn"
        Me.CnumsDataGridViewTextBoxColumn.Visible = False
        Me.CnumsDataGridViewTextBoxColumn.Width = 36
        '
        'YncomenumDataGridViewTextBoxColumn
        '
        Me.YncomenumDataGridViewTextBoxColumn.DataPropertyName = "yn_comenum"
        Me.YncomenumDataGridViewTextBoxColumn.HeaderText = "yn_comenum"
        Me.YncomenumDataGridViewTextBoxColumn.Name = "YncomenumDataGridViewTextBoxColumn"
        Me.YncomenumDataGridViewTextBoxColumn.Visible = False
        Me.YncomenumDataGridViewTextBoxColumn.Width = 36
        '
        'WorrytotalDataGridViewTextBoxColumn
        '
        Me.WorrytotalDataGridViewTextBoxColumn.DataPropertyName = "worrytotal"
        Me.WorrytotalDataGridViewTextBoxColumn.HeaderText = "worrytotal"
        Me.WorrytotalDataGridViewTextBoxColumn.Name = "WorrytotalDataGridViewTextBoxColumn"
        Me.WorrytotalDataGridViewTextBoxColumn.Visible = False
        Me.WorrytotalDataGridViewTextBoxColumn.Width = 36
        '
        'jr_j
        '
        Me.jr_j.HeaderText = "jr_j"
        Me.jr_j.Name = "jr_j"
        Me.jr_j.Visible = False
        Me.jr_j.Width = 22
        '
        'jr_r
        '
        Me.jr_r.HeaderText = "jr_r"
        Me.jr_r.Name = "jr_r"
        Me.jr_r.Visible = False
        Me.jr_r.Width = 22
        '
        'zh_z
        '
        Me.zh_z.HeaderText = "zh_z"
        Me.zh_z.Name = "zh_z"
        Me.zh_z.Visible = False
        Me.zh_z.Width = 22
        '
        'zh_h
        '
        Me.zh_h.HeaderText = "zh_h"
        Me.zh_h.Name = "zh_h"
        Me.zh_h.Visible = False
        Me.zh_h.Width = 22
        '
        'dx_d
        '
        Me.dx_d.HeaderText = "dx_d"
        Me.dx_d.Name = "dx_d"
        Me.dx_d.Visible = False
        Me.dx_d.Width = 22
        '
        'dx_x
        '
        Me.dx_x.HeaderText = "dx_x"
        Me.dx_x.Name = "dx_x"
        Me.dx_x.Visible = False
        Me.dx_x.Width = 22
        '
        'k_012_0
        '
        Me.k_012_0.HeaderText = "k_012_0"
        Me.k_012_0.Name = "k_012_0"
        Me.k_012_0.Visible = False
        Me.k_012_0.Width = 22
        '
        'k_012_1
        '
        Me.k_012_1.HeaderText = "k_012_1"
        Me.k_012_1.Name = "k_012_1"
        Me.k_012_1.Visible = False
        Me.k_012_1.Width = 22
        '
        'k_012_2
        '
        Me.k_012_2.HeaderText = "k_012_2"
        Me.k_012_2.Name = "k_012_2"
        Me.k_012_2.Visible = False
        Me.k_012_2.Width = 22
        '
        'h0
        '
        Me.h0.HeaderText = "h0"
        Me.h0.Name = "h0"
        Me.h0.Visible = False
        Me.h0.Width = 22
        '
        'h1
        '
        Me.h1.HeaderText = "h1"
        Me.h1.Name = "h1"
        Me.h1.Visible = False
        Me.h1.Width = 22
        '
        'h2
        '
        Me.h2.HeaderText = "h2"
        Me.h2.Name = "h2"
        Me.h2.Visible = False
        Me.h2.Width = 22
        '
        'h3
        '
        Me.h3.HeaderText = "h3"
        Me.h3.Name = "h3"
        Me.h3.Visible = False
        Me.h3.Width = 22
        '
        'h4
        '
        Me.h4.HeaderText = "h4"
        Me.h4.Name = "h4"
        Me.h4.Visible = False
        Me.h4.Width = 22
        '
        'h5
        '
        Me.h5.HeaderText = "h5"
        Me.h5.Name = "h5"
        Me.h5.Visible = False
        Me.h5.Width = 22
        '
        'h6
        '
        Me.h6.HeaderText = "h6"
        Me.h6.Name = "h6"
        Me.h6.Visible = False
        Me.h6.Width = 22
        '
        'h7
        '
        Me.h7.HeaderText = "h7"
        Me.h7.Name = "h7"
        Me.h7.Visible = False
        Me.h7.Width = 22
        '
        'h8
        '
        Me.h8.HeaderText = "h8"
        Me.h8.Name = "h8"
        Me.h8.Visible = False
        Me.h8.Width = 22
        '
        'h9
        '
        Me.h9.HeaderText = "h9"
        Me.h9.Name = "h9"
        Me.h9.Visible = False
        Me.h9.Width = 22
        '
        'z1
        '
        Me.z1.HeaderText = "z1"
        Me.z1.Name = "z1"
        Me.z1.Visible = False
        Me.z1.Width = 22
        '
        'z2
        '
        Me.z2.HeaderText = "z2"
        Me.z2.Name = "z2"
        Me.z2.Visible = False
        Me.z2.Width = 22
        '
        'z3
        '
        Me.z3.HeaderText = "z3"
        Me.z3.Name = "z3"
        Me.z3.Visible = False
        Me.z3.Width = 22
        '
        'z4
        '
        Me.z4.HeaderText = "z4"
        Me.z4.Name = "z4"
        Me.z4.Visible = False
        Me.z4.Width = 22
        '
        'z5
        '
        Me.z5.HeaderText = "z5"
        Me.z5.Name = "z5"
        Me.z5.Visible = False
        Me.z5.Width = 22
        '
        'z6
        '
        Me.z6.HeaderText = "z6"
        Me.z6.Name = "z6"
        Me.z6.Visible = False
        Me.z6.Width = 22
        '
        'z7
        '
        Me.z7.HeaderText = "z7"
        Me.z7.Name = "z7"
        Me.z7.Visible = False
        Me.z7.Width = 22
        '
        'z8
        '
        Me.z8.HeaderText = "z8"
        Me.z8.Name = "z8"
        Me.z8.Visible = False
        Me.z8.Width = 22
        '
        'z9
        '
        Me.z9.HeaderText = "z9"
        Me.z9.Name = "z9"
        Me.z9.Visible = False
        Me.z9.Width = 22
        '
        'z10
        '
        Me.z10.HeaderText = "z10"
        Me.z10.Name = "z10"
        Me.z10.Visible = False
        Me.z10.Width = 22
        '
        'z11
        '
        Me.z11.HeaderText = "z11"
        Me.z11.Name = "z11"
        Me.z11.Visible = False
        Me.z11.Width = 22
        '
        'z12
        '
        Me.z12.HeaderText = "z12"
        Me.z12.Name = "z12"
        Me.z12.Visible = False
        Me.z12.Width = 22
        '
        'z13
        '
        Me.z13.HeaderText = "z13"
        Me.z13.Name = "z13"
        Me.z13.Visible = False
        Me.z13.Width = 22
        '
        'z14
        '
        Me.z14.HeaderText = "z14"
        Me.z14.Name = "z14"
        Me.z14.Visible = False
        Me.z14.Width = 22
        '
        'z15
        '
        Me.z15.HeaderText = "z15"
        Me.z15.Name = "z15"
        Me.z15.Visible = False
        Me.z15.Width = 22
        '
        'z16
        '
        Me.z16.HeaderText = "z16"
        Me.z16.Name = "z16"
        Me.z16.Visible = False
        Me.z16.Width = 22
        '
        'z17
        '
        Me.z17.HeaderText = "z17"
        Me.z17.Name = "z17"
        Me.z17.Visible = False
        Me.z17.Width = 22
        '
        'z18
        '
        Me.z18.HeaderText = "z18"
        Me.z18.Name = "z18"
        Me.z18.Visible = False
        Me.z18.Width = 22
        '
        'z19
        '
        Me.z19.HeaderText = "z19"
        Me.z19.Name = "z19"
        Me.z19.Visible = False
        Me.z19.Width = 22
        '
        'z20
        '
        Me.z20.HeaderText = "z20"
        Me.z20.Name = "z20"
        Me.z20.Visible = False
        Me.z20.Width = 22
        '
        'z21
        '
        Me.z21.HeaderText = "z21"
        Me.z21.Name = "z21"
        Me.z21.Visible = False
        Me.z21.Width = 22
        '
        'z22
        '
        Me.z22.HeaderText = "z22"
        Me.z22.Name = "z22"
        Me.z22.Visible = False
        Me.z22.Width = 22
        '
        'sw0
        '
        Me.sw0.HeaderText = "sw0"
        Me.sw0.Name = "sw0"
        Me.sw0.Visible = False
        Me.sw0.Width = 22
        '
        'sw1
        '
        Me.sw1.HeaderText = "sw1"
        Me.sw1.Name = "sw1"
        Me.sw1.Visible = False
        Me.sw1.Width = 22
        '
        'sw2
        '
        Me.sw2.HeaderText = "sw2"
        Me.sw2.Name = "sw2"
        Me.sw2.Visible = False
        Me.sw2.Width = 22
        '
        'sw3
        '
        Me.sw3.HeaderText = "sw3"
        Me.sw3.Name = "sw3"
        Me.sw3.Visible = False
        Me.sw3.Width = 22
        '
        'sw4
        '
        Me.sw4.HeaderText = "sw4"
        Me.sw4.Name = "sw4"
        Me.sw4.Visible = False
        Me.sw4.Width = 22
        '
        'sw5
        '
        Me.sw5.HeaderText = "sw5"
        Me.sw5.Name = "sw5"
        Me.sw5.Visible = False
        Me.sw5.Width = 22
        '
        'sw6
        '
        Me.sw6.HeaderText = "sw6"
        Me.sw6.Name = "sw6"
        Me.sw6.Visible = False
        Me.sw6.Width = 22
        '
        'sw7
        '
        Me.sw7.HeaderText = "sw7"
        Me.sw7.Name = "sw7"
        Me.sw7.Visible = False
        Me.sw7.Width = 22
        '
        'sw8
        '
        Me.sw8.HeaderText = "sw8"
        Me.sw8.Name = "sw8"
        Me.sw8.Visible = False
        Me.sw8.Width = 22
        '
        'sw9
        '
        Me.sw9.HeaderText = "sw9"
        Me.sw9.Name = "sw9"
        Me.sw9.Visible = False
        Me.sw9.Width = 22
        '
        'sw_j
        '
        Me.sw_j.HeaderText = "sw_j"
        Me.sw_j.Name = "sw_j"
        Me.sw_j.Visible = False
        Me.sw_j.Width = 22
        '
        'sw_r
        '
        Me.sw_r.HeaderText = "sw_r"
        Me.sw_r.Name = "sw_r"
        Me.sw_r.Visible = False
        Me.sw_r.Width = 22
        '
        'sw_z
        '
        Me.sw_z.HeaderText = "sw_z"
        Me.sw_z.Name = "sw_z"
        Me.sw_z.Visible = False
        Me.sw_z.Width = 22
        '
        'sw_h
        '
        Me.sw_h.HeaderText = "sw_h"
        Me.sw_h.Name = "sw_h"
        Me.sw_h.Visible = False
        Me.sw_h.Width = 22
        '
        'sw_d
        '
        Me.sw_d.HeaderText = "sw_d"
        Me.sw_d.Name = "sw_d"
        Me.sw_d.Visible = False
        Me.sw_d.Width = 22
        '
        'sw_x
        '
        Me.sw_x.HeaderText = "sw_x"
        Me.sw_x.Name = "sw_x"
        Me.sw_x.Visible = False
        Me.sw_x.Width = 22
        '
        'sw_0
        '
        Me.sw_0.HeaderText = "sw_0"
        Me.sw_0.Name = "sw_0"
        Me.sw_0.Visible = False
        Me.sw_0.Width = 22
        '
        'sw_1
        '
        Me.sw_1.HeaderText = "sw_1"
        Me.sw_1.Name = "sw_1"
        Me.sw_1.Visible = False
        Me.sw_1.Width = 22
        '
        'sw_2
        '
        Me.sw_2.HeaderText = "sw_2"
        Me.sw_2.Name = "sw_2"
        Me.sw_2.Visible = False
        Me.sw_2.Width = 22
        '
        'K225DataSet
        '
        Me.K225DataSet.DataSetName = "k225DataSet"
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
        'data
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(880, 560)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "data"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "数据查询"
        CType(Me.TbDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.K225DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

End Class
