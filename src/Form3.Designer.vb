<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New Global.System.Windows.Forms.Label()
        Me.TextBox1 = New Global.System.Windows.Forms.TextBox()
        Me.ListBox1 = New Global.System.Windows.Forms.ListBox()
        Me.Button1 = New Global.System.Windows.Forms.Button()
        Me.Label3 = New Global.System.Windows.Forms.Label()
        Me.TextBox2 = New Global.System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New Global.System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Тегло на Земята (кг):"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Global.System.Drawing.Point(150, 12)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Global.System.Drawing.Size(120, 20)
        Me.TextBox1.TabIndex = 0
        '
        'ListBox1
        '
        Me.ListBox1.Items.AddRange(New Object() {"Меркурий", "Венера", "Земя", "Марс", "Юпитер", "Сатурн", "Уран", "Нептун", "Плутон", "Луната", "Нибиру"})
        Me.ListBox1.Location = New Global.System.Drawing.Point(12, 40)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New Global.System.Drawing.Size(258, 147)
        Me.ListBox1.TabIndex = 1
        '
        'Button1
        '
        Me.Button1.Location = New Global.System.Drawing.Point(12, 195)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New Global.System.Drawing.Size(258, 25)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Изчисли"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New Global.System.Drawing.Point(12, 230)
        Me.Label3.Name = "Label3"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Global.System.Drawing.Point(12, 250)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Global.System.Drawing.Size(258, 20)
        Me.TextBox2.TabIndex = 3
        '
        'Form3
        '
        Me.AutoScaleDimensions = New Global.System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = Global.System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New Global.System.Drawing.Size(282, 282)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Form3"
        Me.Text = "Тегло на планетите"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend Label1 As System.Windows.Forms.Label
    Friend TextBox1 As System.Windows.Forms.TextBox
    Friend ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend Label3 As System.Windows.Forms.Label
    Friend TextBox2 As System.Windows.Forms.TextBox
End Class
