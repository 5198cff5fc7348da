''' <summary>
''' A click on its button runs PTeglo; the window holds nothing else.
''' </summary>
Public Class Form3

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        PTeglo()
    End Sub
End Class
