<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VBExample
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
        Me.Radius_Text = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Calculate_Area_Button = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Text_Box = New System.Windows.Forms.TextBox
        Me.Upper_Case = New System.Windows.Forms.Button
        Me.Lower_Case = New System.Windows.Forms.Button
        Me.Change_Case = New System.Windows.Forms.Button
        Me.First_Upper = New System.Windows.Forms.Button
        Me.Word_Upper = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.Calculate_Sum_Button = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Radius_Text
        '
        Me.Radius_Text.Location = New System.Drawing.Point(53, 12)
        Me.Radius_Text.Name = "Radius_Text"
        Me.Radius_Text.Size = New System.Drawing.Size(100, 21)
        Me.Radius_Text.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 12)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "半径:"
        '
        'Calculate_Area_Button
        '
        Me.Calculate_Area_Button.BackColor = System.Drawing.Color.Firebrick
        Me.Calculate_Area_Button.Location = New System.Drawing.Point(168, 12)
        Me.Calculate_Area_Button.Name = "Calculate_Area_Button"
        Me.Calculate_Area_Button.Size = New System.Drawing.Size(75, 23)
        Me.Calculate_Area_Button.TabIndex = 2
        Me.Calculate_Area_Button.Text = "计算"
        Me.Calculate_Area_Button.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Pink
        Me.Label2.Location = New System.Drawing.Point(249, 17)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(41, 12)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "面积："
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(296, 17)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(0, 12)
        Me.Label3.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(166, 52)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(185, 12)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "在下面的文本框中输入一些字符："
        '
        'Text_Box
        '
        Me.Text_Box.Location = New System.Drawing.Point(8, 67)
        Me.Text_Box.Name = "Text_Box"
        Me.Text_Box.Size = New System.Drawing.Size(506, 21)
        Me.Text_Box.TabIndex = 6
        '
        'Upper_Case
        '
        Me.Upper_Case.BackColor = System.Drawing.Color.IndianRed
        Me.Upper_Case.Location = New System.Drawing.Point(8, 103)
        Me.Upper_Case.Name = "Upper_Case"
        Me.Upper_Case.Size = New System.Drawing.Size(75, 23)
        Me.Upper_Case.TabIndex = 7
        Me.Upper_Case.Text = "转换成大写"
        Me.Upper_Case.UseVisualStyleBackColor = False
        '
        'Lower_Case
        '
        Me.Lower_Case.BackColor = System.Drawing.Color.OrangeRed
        Me.Lower_Case.Location = New System.Drawing.Point(116, 103)
        Me.Lower_Case.Name = "Lower_Case"
        Me.Lower_Case.Size = New System.Drawing.Size(75, 23)
        Me.Lower_Case.TabIndex = 8
        Me.Lower_Case.Text = "转换成小写"
        Me.Lower_Case.UseVisualStyleBackColor = False
        '
        'Change_Case
        '
        Me.Change_Case.BackColor = System.Drawing.Color.Goldenrod
        Me.Change_Case.Location = New System.Drawing.Point(221, 103)
        Me.Change_Case.Name = "Change_Case"
        Me.Change_Case.Size = New System.Drawing.Size(75, 23)
        Me.Change_Case.TabIndex = 9
        Me.Change_Case.Text = "大小写互换"
        Me.Change_Case.UseVisualStyleBackColor = False
        '
        'First_Upper
        '
        Me.First_Upper.BackColor = System.Drawing.Color.YellowGreen
        Me.First_Upper.Location = New System.Drawing.Point(331, 103)
        Me.First_Upper.Name = "First_Upper"
        Me.First_Upper.Size = New System.Drawing.Size(75, 23)
        Me.First_Upper.TabIndex = 10
        Me.First_Upper.Text = "句首字母大写"
        Me.First_Upper.UseVisualStyleBackColor = False
        '
        'Word_Upper
        '
        Me.Word_Upper.BackColor = System.Drawing.Color.DarkTurquoise
        Me.Word_Upper.Location = New System.Drawing.Point(439, 103)
        Me.Word_Upper.Name = "Word_Upper"
        Me.Word_Upper.Size = New System.Drawing.Size(75, 23)
        Me.Word_Upper.TabIndex = 11
        Me.Word_Upper.Text = "词首字母大写"
        Me.Word_Upper.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Pink
        Me.Label5.Location = New System.Drawing.Point(12, 147)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(0, 12)
        Me.Label5.TabIndex = 12
        '
        'Calculate_Sum_Button
        '
        Me.Calculate_Sum_Button.BackColor = System.Drawing.Color.PaleVioletRed
        Me.Calculate_Sum_Button.Location = New System.Drawing.Point(221, 163)
        Me.Calculate_Sum_Button.Name = "Calculate_Sum_Button"
        Me.Calculate_Sum_Button.Size = New System.Drawing.Size(75, 23)
        Me.Calculate_Sum_Button.TabIndex = 13
        Me.Calculate_Sum_Button.Text = "计算随机数列和"
        Me.Calculate_Sum_Button.UseVisualStyleBackColor = False
        '
        'VBExample
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Orange
        Me.ClientSize = New System.Drawing.Size(526, 195)
        Me.Controls.Add(Me.Calculate_Sum_Button)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Word_Upper)
        Me.Controls.Add(Me.First_Upper)
        Me.Controls.Add(Me.Change_Case)
        Me.Controls.Add(Me.Lower_Case)
        Me.Controls.Add(Me.Upper_Case)
        Me.Controls.Add(Me.Text_Box)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Calculate_Area_Button)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Radius_Text)
        Me.MaximizeBox = False
        Me.Name = "VBExample"
        Me.Text = "Form1"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Radius_Text As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Calculate_Area_Button As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Text_Box As System.Windows.Forms.TextBox
    Friend WithEvents Upper_Case As System.Windows.Forms.Button
    Friend WithEvents Lower_Case As System.Windows.Forms.Button
    Friend WithEvents Change_Case As System.Windows.Forms.Button
    Friend WithEvents First_Upper As System.Windows.Forms.Button
    Friend WithEvents Word_Upper As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Calculate_Sum_Button As System.Windows.Forms.Button

End Class
