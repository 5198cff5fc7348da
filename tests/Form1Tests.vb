' The modules share their globals, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class Form1Tests
    ''' <summary>
    ''' Holds the window made in New; the tests read and set its controls directly.
    ''' </summary>
    Private ReadOnly Form As Planet_Calculator.Form1

    Public Sub New()
        ' Each test starts from a new window, as the program does.
        Planet_Calculator.My.MyProject.Forms.Form1 = Nothing
        ' Setting the default instance to Nothing disposes the old window, so this read builds a
        ' fresh Form1.
        Form = Planet_Calculator.My.MyProject.Forms.Form1
        ' Show raises Load, which picks indices 2 and 3, so every test starts with both columns
        ' filled.
        Form.Show()
    End Sub

    Private Sub Pick(first As Integer, second As Integer)
        Form.planet_1.SelectedIndex = first
        Form.planet_2.SelectedIndex = second
    End Sub

    <Fact>
    Public Sub APickFillsItsColumnAndLeavesTheOther()
        ' Swapping the startup picks fills column 1 with index 3, shown as Марс, and column 2 with
        ' index 2, shown as Земя.
        Pick(3, 2)
        Assert.Equal("6.4185E+23 kg", Form.txtMass1.Text)
        Assert.Equal("6790 km", Form.txtDiameter1.Text)
        Assert.Equal("0.38 g", Form.txtGravity1.Text)
        ' 686.9 / 365.2 ≈ 1.8809, so the year is shown both in days and in Earth years.
        Assert.Equal("686.9 = 1.8809 земна/и год.", Form.txtYear1.Text)
        Assert.Equal("24:36:0 час:мин:сек", Form.txtRotationP1.Text)
        Assert.Equal("144798500 кв. км", Form.txtArea1.Text)
        Assert.Equal("163180000000 куб. км", Form.txtVolume1.Text)
        Assert.Equal("868.22 км/ч", Form.txtSpeedR1.Text)
        Assert.Equal("2", Form.txtSmoon1.Text)
        Assert.Equal("365.2 = 1.0000 земна/и год.", Form.txtYear2.Text)
        Assert.Equal("Марс -", Form.ToolStripStatusLabel1.Text)
        Assert.Equal("Земя", Form.ToolStripStatusLabel2.Text)

        ' Changing only planet_2 refills column 2; the last assert checks that column 1 kept its
        ' year.
        Form.planet_2.SelectedIndex = 4
        Assert.Equal("1.899E+27 kg", Form.txtMass2.Text)
        Assert.Equal("4335.3 = 11.8710 земна/и год.", Form.txtYear2.Text)
        Assert.Equal("9:42:0 час:мин:сек", Form.txtRotationP2.Text)
        Assert.Equal("686.9 = 1.8809 земна/и год.", Form.txtYear1.Text)
    End Sub

    <Fact>
    Public Sub MassAndVolumeNameTheLargerPlanetFirst()
        Form.RadioButton3.Checked = True
        Assert.Equal("Земя", Form.Res_d1.Text)
        Assert.Equal("9 X Марс", Form.Res_d.Text)

        ' Swapping the columns leaves the text unchanged, so the order follows size, not column.
        Pick(3, 2)
        Assert.Equal("Земя", Form.Res_d1.Text)
        Assert.Equal("9 X Марс", Form.Res_d.Text)

        Pick(4, 2)
        Assert.Equal("Юпитер", Form.Res_d1.Text)
        Assert.Equal("318 X Земя", Form.Res_d.Text)

        ' Checking another measure unchecks RadioButton3 and rewrites both labels for that
        ' measure, still with the larger body first.
        Form.RadioButton1.Checked = True
        Assert.False(Form.RadioButton3.Checked)
        Assert.Equal("Юпитер", Form.Res_d1.Text)
        Assert.Equal("1322 X Земя", Form.Res_d.Text)
    End Sub

    <Fact>
    Public Sub DiameterAndSurfaceFillTheirOwnLabels()
        Pick(3, 2)
        Form.RadioButton2.Checked = True
        Assert.Equal("Земя", Form.Label6.Text)
        Assert.Equal("4 X Марс", Form.Label8.Text)

        Pick(4, 2)
        ' Pick runs first while RadioButton2 is still checked; then RadioButton4 switches the
        ' measure, which writes to the same two labels.
        Form.RadioButton4.Checked = True
        Assert.Equal("Юпитер", Form.Label6.Text)
        Assert.Equal("11 X Земя", Form.Label8.Text)

        ' 6790 / 12756 is about 0.53: the smaller planet is still named second.
        Pick(3, 2)
        ' The pick alone reruns the checked measure: 12756 / 6790 ≈ 1.88 is shown as 2, so the
        ' ratio is rounded.
        Assert.Equal("Земя", Form.Label6.Text)
        Assert.Equal("2 X Марс", Form.Label8.Text)
    End Sub
End Class
