<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.k4 = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.k3 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.k2 = New System.Windows.Forms.DateTimePicker()
        Me.k1 = New System.Windows.Forms.DateTimePicker()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.w5 = New System.Windows.Forms.DateTimePicker()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.w4 = New System.Windows.Forms.ComboBox()
        Me.w3 = New System.Windows.Forms.TextBox()
        Me.w2 = New System.Windows.Forms.ComboBox()
        Me.w1 = New System.Windows.Forms.DateTimePicker()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.s2 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.s1 = New System.Windows.Forms.DateTimePicker()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.MonthCalendar1 = New System.Windows.Forms.MonthCalendar()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Location = New System.Drawing.Point(12, 10)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(413, 238)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.LinkLabel1)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 21)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(405, 213)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "首页"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(290, 182)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(95, 12)
        Me.LinkLabel1.TabIndex = 2
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "http://calc.example"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("华文琥珀", 42.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label2.Location = New System.Drawing.Point(5, 82)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(404, 58)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "日期计算器 2.0"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(11, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(119, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "多功能计算器 2.0 之"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.k4)
        Me.TabPage2.Controls.Add(Me.Label4)
        Me.TabPage2.Controls.Add(Me.k3)
        Me.TabPage2.Controls.Add(Me.Button1)
        Me.TabPage2.Controls.Add(Me.Label3)
        Me.TabPage2.Controls.Add(Me.k2)
        Me.TabPage2.Controls.Add(Me.k1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 21)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(405, 213)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "日期间隔"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'k4
        '
        Me.k4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.k4.FormattingEnabled = True
        Me.k4.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.k4.Items.AddRange(New Object() {"季", "年", "日", "月", "周"})
        Me.k4.Location = New System.Drawing.Point(316, 103)
        Me.k4.Name = "k4"
        Me.k4.Size = New System.Drawing.Size(50, 20)
        Me.k4.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(38, 106)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(17, 12)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "差"
        '
        'k3
        '
        Me.k3.Location = New System.Drawing.Point(61, 103)
        Me.k3.Name = "k3"
        Me.k3.Size = New System.Drawing.Size(249, 21)
        Me.k3.TabIndex = 5
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(39, 132)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(327, 24)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "计算间隔"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(38, 47)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(17, 36)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "从" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "到"
        '
        'k2
        '
        Me.k2.Location = New System.Drawing.Point(61, 70)
        Me.k2.Name = "k2"
        Me.k2.Size = New System.Drawing.Size(305, 21)
        Me.k2.TabIndex = 1
        '
        'k1
        '
        Me.k1.Location = New System.Drawing.Point(61, 43)
        Me.k1.Name = "k1"
        Me.k1.Size = New System.Drawing.Size(305, 21)
        Me.k1.TabIndex = 0
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.w5)
        Me.TabPage3.Controls.Add(Me.Button2)
        Me.TabPage3.Controls.Add(Me.w4)
        Me.TabPage3.Controls.Add(Me.w3)
        Me.TabPage3.Controls.Add(Me.w2)
        Me.TabPage3.Controls.Add(Me.w1)
        Me.TabPage3.Location = New System.Drawing.Point(4, 21)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(405, 213)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "日期加减"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'w5
        '
        Me.w5.Location = New System.Drawing.Point(37, 138)
        Me.w5.Name = "w5"
        Me.w5.Size = New System.Drawing.Size(324, 21)
        Me.w5.TabIndex = 5
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(36, 104)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(327, 28)
        Me.Button2.TabIndex = 4
        Me.Button2.Text = "计算加减"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'w4
        '
        Me.w4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.w4.FormattingEnabled = True
        Me.w4.Items.AddRange(New Object() {"年", "季", "月", "日", "周"})
        Me.w4.Location = New System.Drawing.Point(317, 77)
        Me.w4.Name = "w4"
        Me.w4.Size = New System.Drawing.Size(45, 20)
        Me.w4.TabIndex = 3
        '
        'w3
        '
        Me.w3.Location = New System.Drawing.Point(94, 77)
        Me.w3.Name = "w3"
        Me.w3.Size = New System.Drawing.Size(217, 21)
        Me.w3.TabIndex = 2
        '
        'w2
        '
        Me.w2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.w2.FormattingEnabled = True
        Me.w2.Items.AddRange(New Object() {"加", "减"})
        Me.w2.Location = New System.Drawing.Point(36, 77)
        Me.w2.Name = "w2"
        Me.w2.Size = New System.Drawing.Size(52, 20)
        Me.w2.TabIndex = 1
        '
        'w1
        '
        Me.w1.Location = New System.Drawing.Point(37, 44)
        Me.w1.Name = "w1"
        Me.w1.Size = New System.Drawing.Size(326, 21)
        Me.w1.TabIndex = 0
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Button3)
        Me.TabPage4.Controls.Add(Me.s2)
        Me.TabPage4.Controls.Add(Me.Label5)
        Me.TabPage4.Controls.Add(Me.s1)
        Me.TabPage4.Location = New System.Drawing.Point(4, 21)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(405, 213)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "倒计时"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(44, 146)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(311, 25)
        Me.Button3.TabIndex = 3
        Me.Button3.Text = "开始计时"
        Me.Button3.UseVisualStyleBackColor = True
        '
        's2
        '
        Me.s2.AutoSize = True
        Me.s2.Font = New System.Drawing.Font("微软雅黑", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.s2.Location = New System.Drawing.Point(14, 82)
        Me.s2.Name = "s2"
        Me.s2.Size = New System.Drawing.Size(379, 46)
        Me.s2.TabIndex = 2
        Me.s2.Text = "AAA天BB时CC分DD秒"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(31, 52)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(65, 12)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "距现在还有"
        '
        's1
        '
        Me.s1.Location = New System.Drawing.Point(33, 19)
        Me.s1.Name = "s1"
        Me.s1.Size = New System.Drawing.Size(335, 21)
        Me.s1.TabIndex = 0
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.MonthCalendar1)
        Me.TabPage5.Location = New System.Drawing.Point(4, 21)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(405, 213)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "日历"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'MonthCalendar1
        '
        Me.MonthCalendar1.Location = New System.Drawing.Point(59, 31)
        Me.MonthCalendar1.Name = "MonthCalendar1"
        Me.MonthCalendar1.TabIndex = 0
        '
        'Timer1
        '
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(443, 274)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "Form1"
        Me.Text = "日期计算 2.0 by 示例作者"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents k2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents k1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents MonthCalendar1 As System.Windows.Forms.MonthCalendar
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents k3 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents w4 As System.Windows.Forms.ComboBox
    Friend WithEvents w3 As System.Windows.Forms.TextBox
    Friend WithEvents w2 As System.Windows.Forms.ComboBox
    Friend WithEvents w1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents w5 As System.Windows.Forms.DateTimePicker
    Friend WithEvents k4 As System.Windows.Forms.ComboBox
    Friend WithEvents s2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents s1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
