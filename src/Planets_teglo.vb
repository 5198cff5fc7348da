Module Planets_teglo
    ''' <summary>
    ''' Both are Strings, so each product is converted back to text when stored, and the text box
    ''' value is converted to a number only inside the multiplication.
    ''' </summary>
    Public TegloH, ResTeglo As String

    Function PTeglo() As Integer

        ' An empty box, or text that is not a number, shows the warning.
        If IsNumeric(Form3.TextBox1.Text) Then
            ' If any step in the branch raises an error, execution carries on with the next
            ' statement, so the label below is still updated.
            On Error Resume Next
            ' The list position picks the multiplier, so list order must match these cases; with
            ' no selection (index -1) no case runs and TextBox2 keeps its old text.
            Select Case Form3.ListBox1.SelectedIndex

                Case 0
                    TegloH = Form3.TextBox1.Text
                    ResTeglo = TegloH * Plan1_g
                    Form3.TextBox2.Text = ResTeglo & " кг"

                Case 1
                    TegloH = Form3.TextBox1.Text
                    ResTeglo = TegloH * Plan2_g
                    Form3.TextBox2.Text = ResTeglo & " кг"

                Case 2
                    TegloH = Form3.TextBox1.Text
                    ResTeglo = TegloH * Plan3_g
                    Form3.TextBox2.Text = ResTeglo & " кг"

                Case 3
                    TegloH = Form3.TextBox1.Text
                    ResTeglo = TegloH * Plan4_g
                    Form3.TextBox2.Text = ResTeglo & " кг"

                Case 4
                    TegloH = Form3.TextBox1.Text
                    ResTeglo = TegloH * Plan5_g
                    Form3.TextBox2.Text = ResTeglo & " кг"

                Case 5
                    TegloH = Form3.TextBox1.Text
                    ResTeglo = TegloH * Plan6_g
                    Form3.TextBox2.Text = ResTeglo & " кг"

                Case 6
                    TegloH = Form3.TextBox1.Text
                    ResTeglo = TegloH * Plan7_g
                    Form3.TextBox2.Text = ResTeglo & " кг"

                Case 7
                    TegloH = Form3.TextBox1.Text
                    ResTeglo = TegloH * Plan8_g
                    Form3.TextBox2.Text = ResTeglo & " кг"

                Case 8
                    TegloH = Form3.TextBox1.Text
                    ResTeglo = TegloH * Plan9_g
                    Form3.TextBox2.Text = ResTeglo & " кг"

                ' Index 9 uses a fixed 0.17 and index 10 uses Plan10_g, so the indexes and the
                ' Plan numbers drift apart from here on.
                Case 9
                    ' For example, "70" times 0.17 gives 11.9, stored as "11.9" and shown as "11.9
                    ' кг".
                    TegloH = Form3.TextBox1.Text
                    ResTeglo = TegloH * 0.17
                    Form3.TextBox2.Text = ResTeglo & " кг"

                Case 10
                    TegloH = Form3.TextBox1.Text
                    ResTeglo = TegloH * Plan10_g
                    Form3.TextBox2.Text = ResTeglo & " кг"

            End Select
            ' Runs for every index, so with nothing selected the planet name in the label is
            ' empty.
            Form3.Label3.Text = "На " & Form3.ListBox1.Text & " ще тежите :"
        Else
            MsgBox("Въведете входни данни", MsgBoxStyle.Exclamation, "Астроном")
        End If

    End Function


End Module
