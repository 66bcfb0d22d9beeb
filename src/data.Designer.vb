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

End Class
