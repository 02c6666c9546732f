''' <summary>
''' Checks the figures that form1 derives from its inputs: CPA distances, distances in nautical
''' miles, the feather vector and the cross current. It also checks the colours the boxes take for
''' valid and invalid values. Each assertion follows a single input change, so each expected value
''' isolates how one input feeds one output.
''' </summary>
Public Class FigureTests
    Inherits FormTest

    <Fact>
    Public Sub FeatherVectorAndCrossCurrentFollowTheirInputs()
        Dim form As form1 = ShowBehindCheck()
        form.Streamer_No.Value = 6
        form.Obstr_SB.PerformClick()

        form.FeatherValue.Value = 10
        ' Raising Leadin_L to 200 adds 35 to the feather figure (1,042 to 1,077). Shortening the
        ' streamers to 5000 drops it to 903.
        Assert.Equal({"1,042", "0.78"}, {form.Label52.Text, form.Label53.Text})
        form.Leadin_L.Value = 200
        Assert.Equal("1,077", form.Label52.Text)
        form.Streamer_L.Value = 5000
        Assert.Equal("903", form.Label52.Text)
        form.NumericUpDown3.Value = 10
        Assert.Equal("1.74", form.Label53.Text)
    End Sub

    <Fact>
    Public Sub CpaDistancesSplitOddSpreadsAndFollowTheirInputs()
        Dim form As form1 = ShowBehindCheck()
        form.Streamer_No.Value = 5
        form.Sep_Line.Value = 200

        ' An odd spread lies one separation more to starboard: 500 m SB, 300 m PS.
        Assert.Equal({500.0, 300.0}, {form.StreamerDist_X_SB, form.StreamerDist_X_PS})
        ' Raising the CPA box to 1000 turns 1,000 into 1,500, so TextBox1 is the CPA value plus
        ' the 500 m starboard spread distance. The mile boxes match the metres divided by 1852:
        ' 1000 gives 0.54 and 800 gives 0.43.
        Assert.Equal({"1,000", "0.54", "500"}, {form.TextBox1.Text, form.TextBox3.Text, form.TextBox2.Text})
        Assert.Equal({"800", "0.43", "500"}, {form.TextBox4.Text, form.TextBox6.Text, form.TextBox5.Text})

        form.CPA_ValueBox_SB.Value = 1000
        Assert.Equal({"1,500", "0.81"}, {form.TextBox1.Text, form.TextBox3.Text})

        ' An even spread is split evenly; the spur line comes off the spread-head distance.
        form.Streamer_No.Value = 4
        form.Spur_Line.Value = 50
        ' Four streamers 200 m apart give 300 m on each side: 1000 + 300 = 1,300 and 500 + 300 =
        ' 800. The spur line of 50 is taken off the CPA values, giving 950 and 450.
        Assert.Equal({"1,300", "950", "800", "450"}, {form.TextBox1.Text, form.TextBox2.Text, form.TextBox4.Text, form.TextBox5.Text})

        form.Obstr_SB.PerformClick()
        form.FeatherValue.Value = 10
        ' 2,342 is 1,300 plus 1,042, the figure Label52 showed for a feather of 10 in the first
        ' test.
        Assert.Equal("2,342", form.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub FeatherForwardInputsMoveAttackLineDistances()
        Dim form As form1 = ShowBehindCheck()
        form.Streamer_No.Value = 5
        form.Sep_Line.Value = 100

        form.NumericUpDown1.Value = 700
        ' Five streamers 100 m apart lie 250 m to starboard and 150 m to port. So 700 + 250 = 950
        ' (0.51 nm), and 600 + 150 = 750 (0.40 nm).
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

    <Fact>
    Public Sub DistanceBoxesTurnRedUnlessAPositiveNumber()
        Dim form As form1 = ShowBehindCheck()
        For Each box As TextBox In {form.TextBox1, form.TextBox2, form.TextBox3, form.TextBox4, form.TextBox5, form.TextBox6}
            ' A thousands separator is accepted. An empty text, letters and a negative number are
            ' all rejected.
            box.Text = "1,250"
            Assert.Equal(Color.LemonChiffon, box.BackColor)
            For Each bad As String In {"", "abc", "-3"}
                box.Text = bad
                Assert.Equal(Color.Red, box.BackColor)
            Next
        Next
    End Sub

    <Fact>
    Public Sub CpaBoxesAreRedAtZeroAndLeadInTurnsCyanOnce()
        Dim form As form1 = ShowBehindCheck()
        For Each box As NumericUpDown In {form.CPA_ValueBox_SB, form.CPA_ValueBox_PS}
            box.Value = 0
            Assert.Equal(Color.Red, box.BackColor)
            box.Value = 1
            Assert.Equal(Color.Cyan, box.BackColor)
        Next

        form.Leadin_L.Value = 200
        Assert.Equal(Color.Cyan, form.Leadin_L.BackColor)
        form.Leadin_L.Value = 0
        ' Unlike the CPA boxes, Leadin_L stays cyan when it goes back to 0.
        Assert.Equal(Color.Cyan, form.Leadin_L.BackColor)
    End Sub

End Class
