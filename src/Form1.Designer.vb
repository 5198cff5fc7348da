<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.planet_1 = New Global.System.Windows.Forms.ListBox()
        Me.planet_2 = New Global.System.Windows.Forms.ListBox()
        Me.lblMass = New Global.System.Windows.Forms.Label()
        Me.txtMass1 = New Global.System.Windows.Forms.TextBox()
        Me.txtMass2 = New Global.System.Windows.Forms.TextBox()
        Me.lblDiameter = New Global.System.Windows.Forms.Label()
        Me.txtDiameter1 = New Global.System.Windows.Forms.TextBox()
        Me.txtDiameter2 = New Global.System.Windows.Forms.TextBox()
        Me.lblGravity = New Global.System.Windows.Forms.Label()
        Me.txtGravity1 = New Global.System.Windows.Forms.TextBox()
        Me.txtGravity2 = New Global.System.Windows.Forms.TextBox()
        Me.lblYear = New Global.System.Windows.Forms.Label()
        Me.txtYear1 = New Global.System.Windows.Forms.TextBox()
        Me.txtYear2 = New Global.System.Windows.Forms.TextBox()
        Me.lblRotationP = New Global.System.Windows.Forms.Label()
        Me.txtRotationP1 = New Global.System.Windows.Forms.TextBox()
        Me.txtRotationP2 = New Global.System.Windows.Forms.TextBox()
        Me.lblArea = New Global.System.Windows.Forms.Label()
        Me.txtArea1 = New Global.System.Windows.Forms.TextBox()
        Me.txtArea2 = New Global.System.Windows.Forms.TextBox()
        Me.lblVolume = New Global.System.Windows.Forms.Label()
        Me.txtVolume1 = New Global.System.Windows.Forms.TextBox()
        Me.txtVolume2 = New Global.System.Windows.Forms.TextBox()
        Me.lblSpeedR = New Global.System.Windows.Forms.Label()
        Me.txtSpeedR1 = New Global.System.Windows.Forms.TextBox()
        Me.txtSpeedR2 = New Global.System.Windows.Forms.TextBox()
        Me.lblSmoon = New Global.System.Windows.Forms.Label()
        Me.txtSmoon1 = New Global.System.Windows.Forms.TextBox()
        Me.txtSmoon2 = New Global.System.Windows.Forms.TextBox()
        Me.GroupBox1 = New Global.System.Windows.Forms.GroupBox()
        Me.RadioButton3 = New Global.System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New Global.System.Windows.Forms.RadioButton()
        Me.Res_d1 = New Global.System.Windows.Forms.Label()
        Me.Res_d = New Global.System.Windows.Forms.Label()
        Me.GroupBox2 = New Global.System.Windows.Forms.GroupBox()
        Me.RadioButton4 = New Global.System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New Global.System.Windows.Forms.RadioButton()
        Me.Label6 = New Global.System.Windows.Forms.Label()
        Me.Label8 = New Global.System.Windows.Forms.Label()
        Me.Button1 = New Global.System.Windows.Forms.Button()
        Me.StatusStrip1 = New Global.System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New Global.System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New Global.System.Windows.Forms.ToolStripStatusLabel()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'planet_1
        '
        Me.planet_1.Items.AddRange(New Object() {"Меркурий", "Венера", "Земя", "Марс", "Юпитер", "Сатурн", "Уран", "Нептун", "Плутон", "Нибиру"})
        Me.planet_1.Location = New Global.System.Drawing.Point(150, 12)
        Me.planet_1.Name = "planet_1"
        Me.planet_1.Size = New Global.System.Drawing.Size(200, 134)
        Me.planet_1.TabIndex = 0
        '
        'planet_2
        '
        Me.planet_2.Items.AddRange(New Object() {"Меркурий", "Венера", "Земя", "Марс", "Юпитер", "Сатурн", "Уран", "Нептун", "Плутон", "Нибиру"})
        Me.planet_2.Location = New Global.System.Drawing.Point(360, 12)
        Me.planet_2.Name = "planet_2"
        Me.planet_2.Size = New Global.System.Drawing.Size(200, 134)
        Me.planet_2.TabIndex = 1
        '
        'lblMass
        '
        Me.lblMass.AutoSize = True
        Me.lblMass.Location = New Global.System.Drawing.Point(12, 158)
        Me.lblMass.Name = "lblMass"
        Me.lblMass.Text = "Маса"
        '
        'txtMass1
        '
        Me.txtMass1.Location = New Global.System.Drawing.Point(150, 155)
        Me.txtMass1.Name = "txtMass1"
        Me.txtMass1.Size = New Global.System.Drawing.Size(200, 20)
        Me.txtMass1.TabIndex = 2
        '
        'txtMass2
        '
        Me.txtMass2.Location = New Global.System.Drawing.Point(360, 155)
        Me.txtMass2.Name = "txtMass2"
        Me.txtMass2.Size = New Global.System.Drawing.Size(200, 20)
        Me.txtMass2.TabIndex = 3
        '
        'lblDiameter
        '
        Me.lblDiameter.AutoSize = True
        Me.lblDiameter.Location = New Global.System.Drawing.Point(12, 184)
        Me.lblDiameter.Name = "lblDiameter"
        Me.lblDiameter.Text = "Диаметър"
        '
        'txtDiameter1
        '
        Me.txtDiameter1.Location = New Global.System.Drawing.Point(150, 181)
        Me.txtDiameter1.Name = "txtDiameter1"
        Me.txtDiameter1.Size = New Global.System.Drawing.Size(200, 20)
        Me.txtDiameter1.TabIndex = 4
        '
        'txtDiameter2
        '
        Me.txtDiameter2.Location = New Global.System.Drawing.Point(360, 181)
        Me.txtDiameter2.Name = "txtDiameter2"
        Me.txtDiameter2.Size = New Global.System.Drawing.Size(200, 20)
        Me.txtDiameter2.TabIndex = 5
        '
        'lblGravity
        '
        Me.lblGravity.AutoSize = True
        Me.lblGravity.Location = New Global.System.Drawing.Point(12, 210)
        Me.lblGravity.Name = "lblGravity"
        Me.lblGravity.Text = "Гравитация"
        '
        'txtGravity1
        '
        Me.txtGravity1.Location = New Global.System.Drawing.Point(150, 207)
        Me.txtGravity1.Name = "txtGravity1"
        Me.txtGravity1.Size = New Global.System.Drawing.Size(200, 20)
        Me.txtGravity1.TabIndex = 6
        '
        'txtGravity2
        '
        Me.txtGravity2.Location = New Global.System.Drawing.Point(360, 207)
        Me.txtGravity2.Name = "txtGravity2"
        Me.txtGravity2.Size = New Global.System.Drawing.Size(200, 20)
        Me.txtGravity2.TabIndex = 7
        '
        'lblYear
        '
        Me.lblYear.AutoSize = True
        Me.lblYear.Location = New Global.System.Drawing.Point(12, 236)
        Me.lblYear.Name = "lblYear"
        Me.lblYear.Text = "Година"
        '
        'txtYear1
        '
        Me.txtYear1.Location = New Global.System.Drawing.Point(150, 233)
        Me.txtYear1.Name = "txtYear1"
        Me.txtYear1.Size = New Global.System.Drawing.Size(200, 20)
        Me.txtYear1.TabIndex = 8
        '
        'txtYear2
        '
        Me.txtYear2.Location = New Global.System.Drawing.Point(360, 233)
        Me.txtYear2.Name = "txtYear2"
        Me.txtYear2.Size = New Global.System.Drawing.Size(200, 20)
        Me.txtYear2.TabIndex = 9
        '
        'lblRotationP
        '
        Me.lblRotationP.AutoSize = True
        Me.lblRotationP.Location = New Global.System.Drawing.Point(12, 262)
        Me.lblRotationP.Name = "lblRotationP"
        Me.lblRotationP.Text = "Денонощие"
        '
        'txtRotationP1
        '
        Me.txtRotationP1.Location = New Global.System.Drawing.Point(150, 259)
        Me.txtRotationP1.Name = "txtRotationP1"
        Me.txtRotationP1.Size = New Global.System.Drawing.Size(200, 20)
        Me.txtRotationP1.TabIndex = 10
        '
        'txtRotationP2
        '
        Me.txtRotationP2.Location = New Global.System.Drawing.Point(360, 259)
        Me.txtRotationP2.Name = "txtRotationP2"
        Me.txtRotationP2.Size = New Global.System.Drawing.Size(200, 20)
        Me.txtRotationP2.TabIndex = 11
        '
        'lblArea
        '
        Me.lblArea.AutoSize = True
        Me.lblArea.Location = New Global.System.Drawing.Point(12, 288)
        Me.lblArea.Name = "lblArea"
        Me.lblArea.Text = "Площ"
        '
        'txtArea1
        '
        Me.txtArea1.Location = New Global.System.Drawing.Point(150, 285)
        Me.txtArea1.Name = "txtArea1"
        Me.txtArea1.Size = New Global.System.Drawing.Size(200, 20)
        Me.txtArea1.TabIndex = 12
        '
        'txtArea2
        '
        Me.txtArea2.Location = New Global.System.Drawing.Point(360, 285)
        Me.txtArea2.Name = "txtArea2"
        Me.txtArea2.Size = New Global.System.Drawing.Size(200, 20)
        Me.txtArea2.TabIndex = 13
        '
        'lblVolume
        '
        Me.lblVolume.AutoSize = True
        Me.lblVolume.Location = New Global.System.Drawing.Point(12, 314)
        Me.lblVolume.Name = "lblVolume"
        Me.lblVolume.Text = "Обем"
        '
        'txtVolume1
        '
        Me.txtVolume1.Location = New Global.System.Drawing.Point(150, 311)
        Me.txtVolume1.Name = "txtVolume1"
        Me.txtVolume1.Size = New Global.System.Drawing.Size(200, 20)
        Me.txtVolume1.TabIndex = 14
        '
        'txtVolume2
        '
        Me.txtVolume2.Location = New Global.System.Drawing.Point(360, 311)
        Me.txtVolume2.Name = "txtVolume2"
        Me.txtVolume2.Size = New Global.System.Drawing.Size(200, 20)
        Me.txtVolume2.TabIndex = 15
        '
        'lblSpeedR
        '
        Me.lblSpeedR.AutoSize = True
        Me.lblSpeedR.Location = New Global.System.Drawing.Point(12, 340)
        Me.lblSpeedR.Name = "lblSpeedR"
        Me.lblSpeedR.Text = "Скорост на екватора"
        '
        'txtSpeedR1
        '
        Me.txtSpeedR1.Location = New Global.System.Drawing.Point(150, 337)
        Me.txtSpeedR1.Name = "txtSpeedR1"
        Me.txtSpeedR1.Size = New Global.System.Drawing.Size(200, 20)
        Me.txtSpeedR1.TabIndex = 16
        '
        'txtSpeedR2
        '
        Me.txtSpeedR2.Location = New Global.System.Drawing.Point(360, 337)
        Me.txtSpeedR2.Name = "txtSpeedR2"
        Me.txtSpeedR2.Size = New Global.System.Drawing.Size(200, 20)
        Me.txtSpeedR2.TabIndex = 17
        '
        'lblSmoon
        '
        Me.lblSmoon.AutoSize = True
        Me.lblSmoon.Location = New Global.System.Drawing.Point(12, 366)
        Me.lblSmoon.Name = "lblSmoon"
        Me.lblSmoon.Text = "Луни"
        '
        'txtSmoon1
        '
        Me.txtSmoon1.Location = New Global.System.Drawing.Point(150, 363)
        Me.txtSmoon1.Name = "txtSmoon1"
        Me.txtSmoon1.Size = New Global.System.Drawing.Size(200, 20)
        Me.txtSmoon1.TabIndex = 18
        '
        'txtSmoon2
        '
        Me.txtSmoon2.Location = New Global.System.Drawing.Point(360, 363)
        Me.txtSmoon2.Name = "txtSmoon2"
        Me.txtSmoon2.Size = New Global.System.Drawing.Size(200, 20)
        Me.txtSmoon2.TabIndex = 19
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButton3)
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Controls.Add(Me.Res_d1)
        Me.GroupBox1.Controls.Add(Me.Res_d)
        Me.GroupBox1.Location = New Global.System.Drawing.Point(12, 392)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New Global.System.Drawing.Size(270, 75)
        Me.GroupBox1.TabIndex = 20
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Маса / Обем"
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New Global.System.Drawing.Point(10, 20)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.TabIndex = 0
        Me.RadioButton3.Text = "Маса"
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New Global.System.Drawing.Point(10, 45)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.TabIndex = 1
        Me.RadioButton1.Text = "Обем"
        '
        'Res_d1
        '
        Me.Res_d1.AutoSize = True
        Me.Res_d1.Location = New Global.System.Drawing.Point(110, 22)
        Me.Res_d1.Name = "Res_d1"
        '
        'Res_d
        '
        Me.Res_d.AutoSize = True
        Me.Res_d.Location = New Global.System.Drawing.Point(110, 47)
        Me.Res_d.Name = "Res_d"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RadioButton4)
        Me.GroupBox2.Controls.Add(Me.RadioButton2)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Location = New Global.System.Drawing.Point(290, 392)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New Global.System.Drawing.Size(270, 75)
        Me.GroupBox2.TabIndex = 21
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Диаметър / Площ"
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New Global.System.Drawing.Point(10, 20)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.TabIndex = 0
        Me.RadioButton4.Text = "Диаметър"
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New Global.System.Drawing.Point(10, 45)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.Text = "Площ"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New Global.System.Drawing.Point(110, 22)
        Me.Label6.Name = "Label6"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New Global.System.Drawing.Point(110, 47)
        Me.Label8.Name = "Label8"
        '
        'Button1
        '
        Me.Button1.Location = New Global.System.Drawing.Point(12, 475)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New Global.System.Drawing.Size(150, 25)
        Me.Button1.TabIndex = 22
        Me.Button1.Text = "Тегло на планетите"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New Global.System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2})
        Me.StatusStrip1.Location = New Global.System.Drawing.Point(0, 508)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New Global.System.Drawing.Size(572, 22)
        Me.StatusStrip1.TabIndex = 23
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New Global.System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = Global.System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New Global.System.Drawing.Size(572, 530)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.txtSmoon2)
        Me.Controls.Add(Me.txtSmoon1)
        Me.Controls.Add(Me.lblSmoon)
        Me.Controls.Add(Me.txtSpeedR2)
        Me.Controls.Add(Me.txtSpeedR1)
        Me.Controls.Add(Me.lblSpeedR)
        Me.Controls.Add(Me.txtVolume2)
        Me.Controls.Add(Me.txtVolume1)
        Me.Controls.Add(Me.lblVolume)
        Me.Controls.Add(Me.txtArea2)
        Me.Controls.Add(Me.txtArea1)
        Me.Controls.Add(Me.lblArea)
        Me.Controls.Add(Me.txtRotationP2)
        Me.Controls.Add(Me.txtRotationP1)
        Me.Controls.Add(Me.lblRotationP)
        Me.Controls.Add(Me.txtYear2)
        Me.Controls.Add(Me.txtYear1)
        Me.Controls.Add(Me.lblYear)
        Me.Controls.Add(Me.txtGravity2)
        Me.Controls.Add(Me.txtGravity1)
        Me.Controls.Add(Me.lblGravity)
        Me.Controls.Add(Me.txtDiameter2)
        Me.Controls.Add(Me.txtDiameter1)
        Me.Controls.Add(Me.lblDiameter)
        Me.Controls.Add(Me.txtMass2)
        Me.Controls.Add(Me.txtMass1)
        Me.Controls.Add(Me.lblMass)
        Me.Controls.Add(Me.planet_2)
        Me.Controls.Add(Me.planet_1)
        Me.Name = "Form1"
        Me.Text = "Астроном"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents planet_1 As System.Windows.Forms.ListBox
    Friend WithEvents planet_2 As System.Windows.Forms.ListBox
    Friend lblMass As System.Windows.Forms.Label
    Friend txtMass1 As System.Windows.Forms.TextBox
    Friend txtMass2 As System.Windows.Forms.TextBox
    Friend lblDiameter As System.Windows.Forms.Label
    Friend txtDiameter1 As System.Windows.Forms.TextBox
    Friend txtDiameter2 As System.Windows.Forms.TextBox
    Friend lblGravity As System.Windows.Forms.Label
    Friend txtGravity1 As System.Windows.Forms.TextBox
    Friend txtGravity2 As System.Windows.Forms.TextBox
    Friend lblYear As System.Windows.Forms.Label
    Friend txtYear1 As System.Windows.Forms.TextBox
    Friend txtYear2 As System.Windows.Forms.TextBox
    Friend lblRotationP As System.Windows.Forms.Label
    Friend txtRotationP1 As System.Windows.Forms.TextBox
    Friend txtRotationP2 As System.Windows.Forms.TextBox
    Friend lblArea As System.Windows.Forms.Label
    Friend txtArea1 As System.Windows.Forms.TextBox
    Friend txtArea2 As System.Windows.Forms.TextBox
    Friend lblVolume As System.Windows.Forms.Label
    Friend txtVolume1 As System.Windows.Forms.TextBox
    Friend txtVolume2 As System.Windows.Forms.TextBox
    Friend lblSpeedR As System.Windows.Forms.Label
    Friend txtSpeedR1 As System.Windows.Forms.TextBox
    Friend txtSpeedR2 As System.Windows.Forms.TextBox
    Friend lblSmoon As System.Windows.Forms.Label
    Friend txtSmoon1 As System.Windows.Forms.TextBox
    Friend txtSmoon2 As System.Windows.Forms.TextBox
    Friend GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend Res_d1 As System.Windows.Forms.Label
    Friend Res_d As System.Windows.Forms.Label
    Friend GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend Label6 As System.Windows.Forms.Label
    Friend Label8 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
End Class
