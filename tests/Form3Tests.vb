''' <summary>
''' Drives the weight window through its default instance, with no reset between tests. One test
''' checks that Form1's button shows the window again after it is closed. The other enters a weight,
''' picks a body, and reads the result text and its label, including the case where the input is not
''' a number.
''' </summary>
Public Class Form3Tests

    <Fact>
    Public Sub TheMainWindowOpensTheWeightWindowAgainAfterItIsClosed()
        Dim main = Planet_Calculator.My.MyProject.Forms.Form1
        main.Show()
        main.Button1.PerformClick()
        Dim weight = Planet_Calculator.My.MyProject.Forms.Form3
        Assert.True(weight.Visible)

        weight.Close()
        main.Button1.PerformClick()
        ' Closing a shown window disposes it, so the default instance builds a new Form3 on the
        ' next click.
        Assert.NotSame(weight, Planet_Calculator.My.MyProject.Forms.Form3)
        Assert.True(Planet_Calculator.My.MyProject.Forms.Form3.Visible)
    End Sub

    <Fact>
    Public Sub TheWeightIsScaledForThePickedBody()
        Dim weight = Planet_Calculator.My.MyProject.Forms.Form3
        weight.Show()
        weight.TextBox1.Text = "50"
        weight.ListBox1.SelectedIndex = 3
        weight.Button1.PerformClick()
        ' 19 is 50 × 0.38; at index 9, 8.5 is 50 × 0.17.
        Assert.Equal("19 кг", weight.TextBox2.Text)
        Assert.Equal("На Марс ще тежите :", weight.Label3.Text)

        weight.ListBox1.SelectedIndex = 9
        weight.Button1.PerformClick()
        Assert.Equal("8.5 кг", weight.TextBox2.Text)
        Assert.Equal("На Луната ще тежите :", weight.Label3.Text)

        ' Text that is not a number brings the warning, which is closed here, and leaves the
        ' last result with its label.
        Dim warned = False
        ' PerformClick does not return while the warning is open; the timer still ticks inside
        ' that modal loop and closes it.
        Dim closer As New Windows.Forms.Timer With {.Interval = 200}
        AddHandler closer.Tick, Sub()
                                    Dim box = Windows.Forms.Application.OpenForms.Cast(Of Windows.Forms.Form)().FirstOrDefault(Function(f) f.Modal)
                                    If box IsNot Nothing Then box.Close() : warned = True
                                End Sub
        closer.Start()
        weight.TextBox1.Text = "петдесет"
        weight.ListBox1.SelectedIndex = 4
        weight.Button1.PerformClick()
        ' Disposing stops the timer, so it cannot close a dialog from a later test.
        closer.Dispose()
        Assert.True(warned)
        Assert.Equal("8.5 кг", weight.TextBox2.Text)
        Assert.Equal("На Луната ще тежите :", weight.Label3.Text)
    End Sub
End Class
