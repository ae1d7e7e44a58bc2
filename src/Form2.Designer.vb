<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.r4 = New System.Windows.Forms.TabPage
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.o4 = New System.Windows.Forms.TextBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.o3 = New System.Windows.Forms.ComboBox
        Me.o2 = New System.Windows.Forms.TextBox
        Me.o1 = New System.Windows.Forms.ComboBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.c5 = New System.Windows.Forms.TextBox
        Me.c4 = New System.Windows.Forms.TextBox
        Me.c3 = New System.Windows.Forms.TextBox
        Me.c1 = New System.Windows.Forms.ComboBox
        Me.c2 = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.r5 = New System.Windows.Forms.TextBox
        Me.r3 = New System.Windows.Forms.TextBox
        Me.r2 = New System.Windows.Forms.TextBox
        Me.r1 = New System.Windows.Forms.ComboBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Button5 = New System.Windows.Forms.Button
        Me.y5 = New System.Windows.Forms.ComboBox
        Me.y6 = New System.Windows.Forms.TextBox
        Me.y4 = New System.Windows.Forms.ComboBox
        Me.y3 = New System.Windows.Forms.TextBox
        Me.y2 = New System.Windows.Forms.MaskedTextBox
        Me.y1 = New System.Windows.Forms.TextBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.v4 = New System.Windows.Forms.TextBox
        Me.v5 = New System.Windows.Forms.ComboBox
        Me.v6 = New System.Windows.Forms.TextBox
        Me.v1 = New System.Windows.Forms.ComboBox
        Me.v2 = New System.Windows.Forms.TextBox
        Me.Button4 = New System.Windows.Forms.Button
        Me.v3 = New System.Windows.Forms.ComboBox
        Me.TabControl1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.r4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.r4)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(10, 11)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(480, 230)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.LinkLabel1)
        Me.TabPage2.Controls.Add(Me.Label2)
        Me.TabPage2.Controls.Add(Me.Label1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 21)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(472, 205)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "首页"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(340, 160)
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
        Me.Label2.Location = New System.Drawing.Point(42, 80)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(404, 58)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "图形计算器 2.0"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(27, 33)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(119, 12)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "多功能计算器 2.0 之"
        '
        'r4
        '
        Me.r4.Controls.Add(Me.GroupBox3)
        Me.r4.Controls.Add(Me.GroupBox2)
        Me.r4.Controls.Add(Me.GroupBox1)
        Me.r4.Location = New System.Drawing.Point(4, 21)
        Me.r4.Name = "r4"
        Me.r4.Padding = New System.Windows.Forms.Padding(3)
        Me.r4.Size = New System.Drawing.Size(472, 205)
        Me.r4.TabIndex = 0
        Me.r4.Text = "平面图形"
        Me.r4.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.o4)
        Me.GroupBox3.Controls.Add(Me.Button3)
        Me.GroupBox3.Controls.Add(Me.o3)
        Me.GroupBox3.Controls.Add(Me.o2)
        Me.GroupBox3.Controls.Add(Me.o1)
        Me.GroupBox3.Location = New System.Drawing.Point(255, 6)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(211, 193)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "圆"
        '
        'o4
        '
        Me.o4.Location = New System.Drawing.Point(6, 156)
        Me.o4.Name = "o4"
        Me.o4.Size = New System.Drawing.Size(196, 21)
        Me.o4.TabIndex = 4
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(6, 99)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(198, 50)
        Me.Button3.TabIndex = 3
        Me.Button3.Text = "计算"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'o3
        '
        Me.o3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.o3.FormattingEnabled = True
        Me.o3.Items.AddRange(New Object() {"π=3", "π=3.14", "π=3.1415", "π=3.1415926", "π=3.141592653"})
        Me.o3.Location = New System.Drawing.Point(6, 70)
        Me.o3.Name = "o3"
        Me.o3.Size = New System.Drawing.Size(199, 20)
        Me.o3.TabIndex = 2
        '
        'o2
        '
        Me.o2.Location = New System.Drawing.Point(6, 43)
        Me.o2.Name = "o2"
        Me.o2.Size = New System.Drawing.Size(199, 21)
        Me.o2.TabIndex = 1
        '
        'o1
        '
        Me.o1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.o1.FormattingEnabled = True
        Me.o1.Items.AddRange(New Object() {"输入半径", "输入直径"})
        Me.o1.Location = New System.Drawing.Point(6, 17)
        Me.o1.Name = "o1"
        Me.o1.Size = New System.Drawing.Size(198, 20)
        Me.o1.TabIndex = 0
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Button2)
        Me.GroupBox2.Controls.Add(Me.c5)
        Me.GroupBox2.Controls.Add(Me.c4)
        Me.GroupBox2.Controls.Add(Me.c3)
        Me.GroupBox2.Controls.Add(Me.c1)
        Me.GroupBox2.Controls.Add(Me.c2)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 84)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(246, 114)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "梯形/平行四边形/三角"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(12, 76)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(40, 22)
        Me.Button2.TabIndex = 5
        Me.Button2.Text = "计算"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'c5
        '
        Me.c5.Location = New System.Drawing.Point(56, 77)
        Me.c5.Name = "c5"
        Me.c5.Size = New System.Drawing.Size(183, 21)
        Me.c5.TabIndex = 4
        '
        'c4
        '
        Me.c4.Location = New System.Drawing.Point(15, 50)
        Me.c4.Name = "c4"
        Me.c4.Size = New System.Drawing.Size(225, 21)
        Me.c4.TabIndex = 3
        '
        'c3
        '
        Me.c3.Location = New System.Drawing.Point(161, 23)
        Me.c3.Name = "c3"
        Me.c3.Size = New System.Drawing.Size(79, 21)
        Me.c3.TabIndex = 2
        '
        'c1
        '
        Me.c1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.c1.FormattingEnabled = True
        Me.c1.Items.AddRange(New Object() {"梯形", "平行", "三角"})
        Me.c1.Location = New System.Drawing.Point(15, 24)
        Me.c1.Name = "c1"
        Me.c1.Size = New System.Drawing.Size(59, 20)
        Me.c1.TabIndex = 1
        '
        'c2
        '
        Me.c2.Location = New System.Drawing.Point(77, 23)
        Me.c2.Name = "c2"
        Me.c2.Size = New System.Drawing.Size(81, 21)
        Me.c2.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.r5)
        Me.GroupBox1.Controls.Add(Me.r3)
        Me.GroupBox1.Controls.Add(Me.r2)
        Me.GroupBox1.Controls.Add(Me.r1)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(246, 72)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "长方/正方形"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 43)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(40, 21)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "计算"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'r5
        '
        Me.r5.Location = New System.Drawing.Point(56, 43)
        Me.r5.Name = "r5"
        Me.r5.Size = New System.Drawing.Size(182, 21)
        Me.r5.TabIndex = 3
        '
        'r3
        '
        Me.r3.Location = New System.Drawing.Point(161, 17)
        Me.r3.Name = "r3"
        Me.r3.Size = New System.Drawing.Size(79, 21)
        Me.r3.TabIndex = 2
        '
        'r2
        '
        Me.r2.Location = New System.Drawing.Point(77, 17)
        Me.r2.Name = "r2"
        Me.r2.Size = New System.Drawing.Size(78, 21)
        Me.r2.TabIndex = 1
        '
        'r1
        '
        Me.r1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.r1.FormattingEnabled = True
        Me.r1.Items.AddRange(New Object() {"长方", "正方"})
        Me.r1.Location = New System.Drawing.Point(12, 17)
        Me.r1.Name = "r1"
        Me.r1.Size = New System.Drawing.Size(62, 20)
        Me.r1.TabIndex = 0
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox5)
        Me.TabPage3.Controls.Add(Me.GroupBox4)
        Me.TabPage3.Location = New System.Drawing.Point(4, 21)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(472, 205)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "立体图形"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Button5)
        Me.GroupBox5.Controls.Add(Me.y5)
        Me.GroupBox5.Controls.Add(Me.y6)
        Me.GroupBox5.Controls.Add(Me.y4)
        Me.GroupBox5.Controls.Add(Me.y3)
        Me.GroupBox5.Controls.Add(Me.y2)
        Me.GroupBox5.Controls.Add(Me.y1)
        Me.GroupBox5.Location = New System.Drawing.Point(6, 109)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(463, 93)
        Me.GroupBox5.TabIndex = 1
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "正方体/长方体"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(210, 46)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(243, 20)
        Me.Button5.TabIndex = 6
        Me.Button5.Text = "计算"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'y5
        '
        Me.y5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.y5.FormattingEnabled = True
        Me.y5.Items.AddRange(New Object() {"体积", "表面积", "周长"})
        Me.y5.Location = New System.Drawing.Point(7, 72)
        Me.y5.Name = "y5"
        Me.y5.Size = New System.Drawing.Size(198, 20)
        Me.y5.TabIndex = 5
        '
        'y6
        '
        Me.y6.Location = New System.Drawing.Point(209, 71)
        Me.y6.Name = "y6"
        Me.y6.Size = New System.Drawing.Size(244, 21)
        Me.y6.TabIndex = 4
        '
        'y4
        '
        Me.y4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.y4.FormattingEnabled = True
        Me.y4.Items.AddRange(New Object() {"正方体", "长方体"})
        Me.y4.Location = New System.Drawing.Point(7, 46)
        Me.y4.Name = "y4"
        Me.y4.Size = New System.Drawing.Size(197, 20)
        Me.y4.TabIndex = 3
        '
        'y3
        '
        Me.y3.Location = New System.Drawing.Point(329, 18)
        Me.y3.Name = "y3"
        Me.y3.Size = New System.Drawing.Size(125, 21)
        Me.y3.TabIndex = 2
        '
        'y2
        '
        Me.y2.Location = New System.Drawing.Point(209, 18)
        Me.y2.Name = "y2"
        Me.y2.Size = New System.Drawing.Size(114, 21)
        Me.y2.TabIndex = 1
        '
        'y1
        '
        Me.y1.Location = New System.Drawing.Point(7, 18)
        Me.y1.Name = "y1"
        Me.y1.Size = New System.Drawing.Size(196, 21)
        Me.y1.TabIndex = 0
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.v4)
        Me.GroupBox4.Controls.Add(Me.v5)
        Me.GroupBox4.Controls.Add(Me.v6)
        Me.GroupBox4.Controls.Add(Me.v1)
        Me.GroupBox4.Controls.Add(Me.v2)
        Me.GroupBox4.Controls.Add(Me.Button4)
        Me.GroupBox4.Controls.Add(Me.v3)
        Me.GroupBox4.Location = New System.Drawing.Point(6, 3)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(463, 100)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "圆柱，圆锥"
        '
        'v4
        '
        Me.v4.Location = New System.Drawing.Point(211, 20)
        Me.v4.Name = "v4"
        Me.v4.Size = New System.Drawing.Size(246, 21)
        Me.v4.TabIndex = 11
        '
        'v5
        '
        Me.v5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.v5.FormattingEnabled = True
        Me.v5.Items.AddRange(New Object() {"圆柱", "圆锥"})
        Me.v5.Location = New System.Drawing.Point(110, 73)
        Me.v5.Name = "v5"
        Me.v5.Size = New System.Drawing.Size(95, 20)
        Me.v5.TabIndex = 10
        '
        'v6
        '
        Me.v6.Location = New System.Drawing.Point(211, 73)
        Me.v6.Name = "v6"
        Me.v6.Size = New System.Drawing.Size(246, 21)
        Me.v6.TabIndex = 9
        '
        'v1
        '
        Me.v1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.v1.FormattingEnabled = True
        Me.v1.Items.AddRange(New Object() {"输入半径", "输入直径"})
        Me.v1.Location = New System.Drawing.Point(6, 20)
        Me.v1.Name = "v1"
        Me.v1.Size = New System.Drawing.Size(198, 20)
        Me.v1.TabIndex = 5
        '
        'v2
        '
        Me.v2.Location = New System.Drawing.Point(5, 46)
        Me.v2.Name = "v2"
        Me.v2.Size = New System.Drawing.Size(199, 21)
        Me.v2.TabIndex = 6
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(210, 46)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(247, 24)
        Me.Button4.TabIndex = 8
        Me.Button4.Text = "计算"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'v3
        '
        Me.v3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.v3.FormattingEnabled = True
        Me.v3.Items.AddRange(New Object() {"π=3", "π=3.14", "π=3.1415", "π=3.1415926", "π=3.141592653"})
        Me.v3.Location = New System.Drawing.Point(6, 74)
        Me.v3.Name = "v3"
        Me.v3.Size = New System.Drawing.Size(98, 20)
        Me.v3.TabIndex = 7
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(502, 251)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "Form2"
        Me.Text = "图形计算器 2.0 by ellabex"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.r4.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents r4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents r5 As System.Windows.Forms.TextBox
    Friend WithEvents r3 As System.Windows.Forms.TextBox
    Friend WithEvents r2 As System.Windows.Forms.TextBox
    Friend WithEvents r1 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents c4 As System.Windows.Forms.TextBox
    Friend WithEvents c3 As System.Windows.Forms.TextBox
    Friend WithEvents c1 As System.Windows.Forms.ComboBox
    Friend WithEvents c2 As System.Windows.Forms.TextBox
    Friend WithEvents c5 As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents o4 As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents o3 As System.Windows.Forms.ComboBox
    Friend WithEvents o2 As System.Windows.Forms.TextBox
    Friend WithEvents o1 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents v6 As System.Windows.Forms.TextBox
    Friend WithEvents v1 As System.Windows.Forms.ComboBox
    Friend WithEvents v2 As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents v3 As System.Windows.Forms.ComboBox
    Friend WithEvents v4 As System.Windows.Forms.TextBox
    Friend WithEvents v5 As System.Windows.Forms.ComboBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents y5 As System.Windows.Forms.ComboBox
    Friend WithEvents y6 As System.Windows.Forms.TextBox
    Friend WithEvents y4 As System.Windows.Forms.ComboBox
    Friend WithEvents y3 As System.Windows.Forms.TextBox
    Friend WithEvents y2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents y1 As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
