<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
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

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.s7 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.t2 = New System.Windows.Forms.RadioButton()
        Me.t1 = New System.Windows.Forms.RadioButton()
        Me.s5 = New System.Windows.Forms.TextBox()
        Me.s6 = New System.Windows.Forms.TextBox()
        Me.s2 = New System.Windows.Forms.TextBox()
        Me.s3 = New System.Windows.Forms.TextBox()
        Me.s4 = New System.Windows.Forms.TextBox()
        Me.s1 = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.x3 = New System.Windows.Forms.TextBox()
        Me.x7 = New System.Windows.Forms.TextBox()
        Me.x1 = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.x4 = New System.Windows.Forms.TextBox()
        Me.x6 = New System.Windows.Forms.RadioButton()
        Me.x2 = New System.Windows.Forms.TextBox()
        Me.x5 = New System.Windows.Forms.RadioButton()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.s7)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.t2)
        Me.GroupBox1.Controls.Add(Me.t1)
        Me.GroupBox1.Controls.Add(Me.s5)
        Me.GroupBox1.Controls.Add(Me.s6)
        Me.GroupBox1.Controls.Add(Me.s2)
        Me.GroupBox1.Controls.Add(Me.s3)
        Me.GroupBox1.Controls.Add(Me.s4)
        Me.GroupBox1.Controls.Add(Me.s1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 72)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(264, 202)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "加减"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(37, 39)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(149, 12)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "度          分        秒"
        '
        's7
        '
        Me.s7.Location = New System.Drawing.Point(17, 139)
        Me.s7.Name = "s7"
        Me.s7.Size = New System.Drawing.Size(234, 21)
        Me.s7.TabIndex = 9
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(18, 114)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(230, 19)
        Me.Button1.TabIndex = 8
        Me.Button1.Text = "计算"
        Me.Button1.UseVisualStyleBackColor = True
        '
        't2
        '
        Me.t2.AutoSize = True
        Me.t2.Location = New System.Drawing.Point(212, 82)
        Me.t2.Name = "t2"
        Me.t2.Size = New System.Drawing.Size(35, 16)
        Me.t2.TabIndex = 7
        Me.t2.TabStop = True
        Me.t2.Text = "减"
        Me.t2.UseVisualStyleBackColor = True
        '
        't1
        '
        Me.t1.AutoSize = True
        Me.t1.Location = New System.Drawing.Point(212, 56)
        Me.t1.Name = "t1"
        Me.t1.Size = New System.Drawing.Size(35, 16)
        Me.t1.TabIndex = 6
        Me.t1.TabStop = True
        Me.t1.Text = "加"
        Me.t1.UseVisualStyleBackColor = True
        '
        's5
        '
        Me.s5.Location = New System.Drawing.Point(82, 81)
        Me.s5.Name = "s5"
        Me.s5.Size = New System.Drawing.Size(58, 21)
        Me.s5.TabIndex = 5
        '
        's6
        '
        Me.s6.Location = New System.Drawing.Point(146, 81)
        Me.s6.Name = "s6"
        Me.s6.Size = New System.Drawing.Size(58, 21)
        Me.s6.TabIndex = 4
        '
        's2
        '
        Me.s2.Location = New System.Drawing.Point(82, 54)
        Me.s2.Name = "s2"
        Me.s2.Size = New System.Drawing.Size(58, 21)
        Me.s2.TabIndex = 3
        '
        's3
        '
        Me.s3.Location = New System.Drawing.Point(146, 54)
        Me.s3.Name = "s3"
        Me.s3.Size = New System.Drawing.Size(58, 21)
        Me.s3.TabIndex = 2
        '
        's4
        '
        Me.s4.Location = New System.Drawing.Point(18, 81)
        Me.s4.Name = "s4"
        Me.s4.Size = New System.Drawing.Size(58, 21)
        Me.s4.TabIndex = 1
        '
        's1
        '
        Me.s1.Location = New System.Drawing.Point(18, 54)
        Me.s1.Name = "s1"
        Me.s1.Size = New System.Drawing.Size(58, 21)
        Me.s1.TabIndex = 0
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.x3)
        Me.GroupBox2.Controls.Add(Me.x7)
        Me.GroupBox2.Controls.Add(Me.x1)
        Me.GroupBox2.Controls.Add(Me.Button2)
        Me.GroupBox2.Controls.Add(Me.x4)
        Me.GroupBox2.Controls.Add(Me.x6)
        Me.GroupBox2.Controls.Add(Me.x2)
        Me.GroupBox2.Controls.Add(Me.x5)
        Me.GroupBox2.Location = New System.Drawing.Point(282, 72)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(380, 202)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "乘除"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(96, 36)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(149, 12)
        Me.Label4.TabIndex = 21
        Me.Label4.Text = "度          分        秒"
        '
        'x3
        '
        Me.x3.Location = New System.Drawing.Point(205, 51)
        Me.x3.Name = "x3"
        Me.x3.Size = New System.Drawing.Size(58, 21)
        Me.x3.TabIndex = 13
        '
        'x7
        '
        Me.x7.Location = New System.Drawing.Point(76, 136)
        Me.x7.Name = "x7"
        Me.x7.Size = New System.Drawing.Size(234, 21)
        Me.x7.TabIndex = 20
        '
        'x1
        '
        Me.x1.Location = New System.Drawing.Point(77, 51)
        Me.x1.Name = "x1"
        Me.x1.Size = New System.Drawing.Size(58, 21)
        Me.x1.TabIndex = 11
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(77, 111)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(230, 19)
        Me.Button2.TabIndex = 19
        Me.Button2.Text = "计算"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'x4
        '
        Me.x4.Location = New System.Drawing.Point(77, 78)
        Me.x4.Name = "x4"
        Me.x4.Size = New System.Drawing.Size(186, 21)
        Me.x4.TabIndex = 12
        '
        'x6
        '
        Me.x6.AutoSize = True
        Me.x6.Location = New System.Drawing.Point(271, 79)
        Me.x6.Name = "x6"
        Me.x6.Size = New System.Drawing.Size(35, 16)
        Me.x6.TabIndex = 18
        Me.x6.TabStop = True
        Me.x6.Text = "除"
        Me.x6.UseVisualStyleBackColor = True
        '
        'x2
        '
        Me.x2.Location = New System.Drawing.Point(141, 51)
        Me.x2.Name = "x2"
        Me.x2.Size = New System.Drawing.Size(58, 21)
        Me.x2.TabIndex = 14
        '
        'x5
        '
        Me.x5.AutoSize = True
        Me.x5.Location = New System.Drawing.Point(271, 53)
        Me.x5.Name = "x5"
        Me.x5.Size = New System.Drawing.Size(35, 16)
        Me.x5.TabIndex = 17
        Me.x5.TabStop = True
        Me.x5.Text = "乘"
        Me.x5.UseVisualStyleBackColor = True
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(549, 57)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(95, 12)
        Me.LinkLabel1.TabIndex = 8
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "http://calc.example"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("华文琥珀", 42.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label2.Location = New System.Drawing.Point(153, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(404, 58)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "角度计算器 2.0"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(28, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(119, 12)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "多功能计算器 2.0 之"
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(674, 286)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "Form3"
        Me.Text = "Form3"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents t2 As System.Windows.Forms.RadioButton
    Friend WithEvents t1 As System.Windows.Forms.RadioButton
    Friend WithEvents s5 As System.Windows.Forms.TextBox
    Friend WithEvents s6 As System.Windows.Forms.TextBox
    Friend WithEvents s2 As System.Windows.Forms.TextBox
    Friend WithEvents s3 As System.Windows.Forms.TextBox
    Friend WithEvents s4 As System.Windows.Forms.TextBox
    Friend WithEvents s1 As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents s7 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents x7 As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents x6 As System.Windows.Forms.RadioButton
    Friend WithEvents x5 As System.Windows.Forms.RadioButton
    Friend WithEvents x2 As System.Windows.Forms.TextBox
    Friend WithEvents x3 As System.Windows.Forms.TextBox
    Friend WithEvents x4 As System.Windows.Forms.TextBox
    Friend WithEvents x1 As System.Windows.Forms.TextBox
End Class
