Public Class FigureTests
    Inherits FormTest

    <Fact>
    Public Sub FeatherForwardInputsMoveAttackLineDistances()
        Dim form As form1 = ShowBehindCheck()
        form.Streamer_No.Value = 5
        form.Sep_Line.Value = 100

        form.NumericUpDown1.Value = 700
        Assert.Equal({"950", "0.51"}, {form.TextBox9.Text, form.TextBox10.Text})

        form.NumericUpDown2.Value = 600
        Assert.Equal({"750", "0.40"}, {form.TextBox12.Text, form.TextBox11.Text})
    End Sub

    <Fact>
    Public Sub AttackLineBoxesTurnRedUnlessAboveZero()
        Dim form As form1 = ShowBehindCheck()
        For Each box As TextBox In {form.TextBox9, form.TextBox10, form.TextBox11, form.TextBox12}
            box.Text = "12.5"
            Assert.Equal(Color.LemonChiffon, box.BackColor)
            box.Text = "0"
            Assert.Equal(Color.Red, box.BackColor)
        Next
    End Sub

End Class
