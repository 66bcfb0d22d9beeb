<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Splash
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Lb_t = New System.Windows.Forms.Label
        Me.lb_f = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Interval = 3000
        '
        'Lb_t
        '
        Me.Lb_t.AutoSize = True
        Me.Lb_t.Location = New System.Drawing.Point(220, 21)
        Me.Lb_t.Name = "Lb_t"
        Me.Lb_t.Size = New System.Drawing.Size(0, 12)
        Me.Lb_t.TabIndex = 3
        Me.Lb_t.Visible = False
        '
        'lb_f
        '
        Me.lb_f.AutoSize = True
        Me.lb_f.Location = New System.Drawing.Point(220, 21)
        Me.lb_f.Name = "lb_f"
        Me.lb_f.Size = New System.Drawing.Size(0, 12)
        Me.lb_f.TabIndex = 4
        Me.lb_f.Visible = False
        '
        'Splash
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.k225_start
        Me.ClientSize = New System.Drawing.Size(330, 219)
        Me.Controls.Add(Me.lb_f)
        Me.Controls.Add(Me.Lb_t)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Splash"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "s_k_ttf"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Lb_t As System.Windows.Forms.Label
    Friend WithEvents lb_f As System.Windows.Forms.Label
End Class
