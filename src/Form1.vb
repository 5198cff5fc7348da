Public Class Form1

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Both lists start with a pick, so the _d1 and _d2 temps are filled before a measure
        ' is checked.
        planet_1.SelectedIndex = 2
        planet_2.SelectedIndex = 3
    End Sub

    Private Sub planet_1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles planet_1.SelectedIndexChanged
        SelectPlanet1()
    End Sub

    Private Sub planet_2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles planet_2.SelectedIndexChanged
        SelectPlanet2()
    End Sub

    Private Sub RadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged, RadioButton2.CheckedChanged, RadioButton3.CheckedChanged, RadioButton4.CheckedChanged
        Iz4isli()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Form3.Show()
    End Sub
End Class
