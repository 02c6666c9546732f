''' <summary>
''' Drives form1's drawing as a user would and checks where shapes and labels end up and which are
''' shown. Buttons are clicked with PerformClick, numbers are set on the NumericUpDowns, and hover,
''' leave and click events are fired with the base class's Raise. Each test starts from the form
''' that ShowBehindCheck returns. Messages wraps one action and returns the texts that are compared
''' with the expected notices. Order matters inside a test: the streamer count comes first, then an
''' obstruction side, then a feather side, because the form refuses the later steps without the
''' earlier ones.
''' </summary>
Public Class DrawingTests
    Inherits FormTest

    <Fact>
    Public Sub DetailsShowWhileThePointerIsOnTheButton()
        Dim form As form1 = ShowBehindCheck()
        ' The parameters are shown first, which also makes Button1 visible. With no streamers set
        ' yet, the hover answers with a notice instead of opening Form3.
        form.CPA.PerformClick()

        Assert.Equal("No streamers deployed...", Assert.Single(Messages(Sub() Raise(form.Button1, "OnMouseHover"))))
        Assert.False(My.MyProject.Forms.Form3.Visible)

        ' With streamers and a separation set, the same hover opens Form3's default instance, and
        ' its label carries both figures. Leaving the button hides it again.
        form.Streamer_No.Value = 6
        form.Sep_Line.Value = 75
        Raise(form.Button1, "OnMouseHover")
        Dim details As Form3 = My.MyProject.Forms.Form3
        Assert.True(details.Visible)
        Assert.Contains("Streamers: 6", details.Label1.Text)
        Assert.Contains("Separation: 75 m", details.Label1.Text)

        Raise(form.Button1, "OnMouseLeave")
        Assert.False(details.Visible)
    End Sub

    <Fact>
    Public Sub ObstructionSideShowsItsFiguresAndScrollsItsBanner()
        Dim form As form1 = ShowBehindCheck()
        form.Streamer_No.Value = 4

        ' Choosing the starboard side shows only the starboard figures and lines and starts the
        ' Label22 banner on Timer1. With four streamers, every feather control is enabled.
        form.Obstr_SB.PerformClick()
        Assert.True(form.CPA_ValueBox_SB.Visible And form.TextBox1.Visible And form.TextBox2.Visible And form.LineShape22.Visible And form.LineShape25.Visible)
        Assert.False(form.CPA_ValueBox_PS.Visible Or form.TextBox4.Visible Or form.LineShape23.Visible Or form.LineShape34.Visible)
        Assert.True(form.Timer1.Enabled And form.Label22.Visible And Not form.Timer2.Enabled)
        Assert.True(form.Feather_SB.Enabled And form.Feather_PS.Enabled And form.FeatherValue.Enabled)
        ' Label22 starts at X = -30, so after Pump the timer must have moved it to the right.
        Pump(300)
        Assert.True(form.Label22.Left > -30)

        ' Switching to port swaps all of those visibilities and hands the banner to Timer2 and
        ' Label23. Label22 goes back to its start.
        form.Obstr_PS.PerformClick()
        Assert.True(form.CPA_ValueBox_PS.Visible And form.TextBox4.Visible And form.TextBox5.Visible And form.LineShape23.Visible And form.LineShape34.Visible)
        Assert.False(form.CPA_ValueBox_SB.Visible Or form.TextBox1.Visible Or form.LineShape22.Visible Or form.LineShape25.Visible)
        Assert.True(form.Timer2.Enabled And form.Label23.Visible And Not form.Timer1.Enabled)
        Assert.Equal(New Point(-30, 120), form.Label22.Location)
    End Sub

    <Fact>
    Public Sub OneStreamerHidesTheDoorsAndFixesTheFeather()
        Dim form As form1 = ShowBehindCheck()
        ' A single streamer has no doors to draw. The feather is fixed on a checked but disabled
        ' starboard button.
        form.Streamer_No.Value = 1

        form.Obstr_SB.PerformClick()

        Assert.False(form.RectangleShape5.Visible Or form.RectangleShape7.Visible Or form.LineShape19.Visible Or form.TextBox2.Visible)
        Assert.True(form.Feather_SB.Checked And Not form.Feather_SB.Enabled)
        Assert.True(form.CPA_ValueBox_SB.Visible And form.Label52.Visible)
    End Sub

    <Fact>
    Public Sub SideClicksAreRefusedWithoutStreamersOrObstruction()
        Dim form As form1 = ShowBehindCheck()
        Dim refused As String = "Before calling an Obstruction" & vbCr & "you need to deployed some streamers..."
        Assert.Equal(refused, Assert.Single(Messages(Sub() form.Obstr_SB.PerformClick())))
        Assert.False(form.Obstr_SB.Checked Or form.CPA_ValueBox_SB.Visible)

        ' With streamers the feather sides open; then the streamers go and the obstruction is undone.
        form.Streamer_No.Value = 3
        form.Obstr_SB.PerformClick()
        form.Streamer_No.Value = 0
        Assert.Equal(refused, Assert.Single(Messages(Sub() form.Obstr_SB.PerformClick())))
        Assert.Equal("No use for any Feather" & vbCr & "if there are no streamers in the water...", Assert.Single(Messages(Sub() form.Feather_SB.PerformClick())))
        Assert.False(form.Feather_SB.Checked)

        form.Streamer_No.Value = 3
        Assert.Equal("Choose Obstruction side...", Assert.Single(Messages(Sub() form.Feather_PS.PerformClick())))
    End Sub

    <Fact>
    Public Sub FeatherAwayFromObstructionMovesSpreadAndShowsForwardInputs()
        Dim form As form1 = ShowBehindCheck()
        form.Streamer_No.Value = 6
        form.Obstr_SB.PerformClick()
        ' FeatherValue is set before the port click, so the click itself draws the layout for a
        ' feather of 10 away from a starboard obstruction.
        form.FeatherValue.Value = 10

        form.Feather_PS.PerformClick()

        ' In the straight layout, LineShape83 sits at 293/293 and the doors at 316 and 450. A port
        ' feather of 10 moves LineShape83's ends down by 4 and 33 pixels and both doors down by 4.
        Assert.Equal({297, 326}, {form.LineShape83.Y1, form.LineShape83.Y2})
        Assert.Equal({320, 454}, {form.RectangleShape5.Location.Y, form.RectangleShape7.Location.Y})
        Assert.Equal({392, 448}, {form.LineShape26.Y2, form.LineShape35.Y1})
        Assert.True(form.NumericUpDown1.Visible And form.TextBox7.Visible And form.TextBox9.Visible And form.TextBox10.Visible)
        Assert.False(form.CPA_ValueBox_SB.Visible Or form.TextBox2.Visible)
        Assert.True(form.Label52.Visible And form.Label53.Visible)

        ' A new count above sixteen is drawn when the port button is clicked again.
        form.Streamer_No.Value = 18
        form.Feather_PS.PerformClick()
        ' Eighteen streamers widen the spread by 60 pixels on each side compared with six: 392
        ' becomes 332 and 448 becomes 508.
        Assert.Equal({332, 508}, {form.LineShape26.Y2, form.LineShape35.Y1})
    End Sub

    <Fact>
    Public Sub FeatherValueRedrawsThenStraightensAtZero()
        Dim form As form1 = ShowBehindCheck()
        form.Streamer_No.Value = 6
        form.Obstr_SB.PerformClick()
        form.Feather_SB.PerformClick()

        ' A starboard feather moves everything the opposite way from port: LineShape83 goes up by
        ' 4 and 33 pixels, and the doors go up by 4 to 312 and 446.
        form.FeatherValue.Value = 10
        Assert.Equal({289, 260}, {form.LineShape83.Y1, form.LineShape83.Y2})
        Assert.Equal(New Point(1060, 258), form.OvalShape37.Location)
        Assert.Equal({312, 446}, {form.RectangleShape5.Location.Y, form.RectangleShape7.Location.Y})
        Assert.Equal(328, form.LineShape26.Y2)

        form.FeatherValue.Value = 0
        Assert.Equal({293, 293}, {form.LineShape83.Y1, form.LineShape83.Y2})
        Assert.Equal({483, 483}, {form.LineShape86.Y1, form.LineShape86.Y2})
        Assert.Equal({316, 450}, {form.RectangleShape5.Location.Y, form.RectangleShape7.Location.Y})
    End Sub

    <Fact>
    Public Sub DoorsLeanTowardsTheFeatherForEverySideCombination()
        Dim form As form1 = ShowBehindCheck()
        form.Streamer_No.Value = 6
        ' Each tuple holds the obstruction button, the feather button and RectangleShape5's
        ' expected Y. The door follows the feather side alone: 316 − 4 = 312 for starboard and 316
        ' + 4 = 320 for port, whichever side is obstructed.
        For Each sides As Tuple(Of RadioButton, RadioButton, Integer) In {
                Tuple.Create(form.Obstr_SB, form.Feather_SB, 312), Tuple.Create(form.Obstr_PS, form.Feather_PS, 320),
                Tuple.Create(form.Obstr_SB, form.Feather_PS, 320), Tuple.Create(form.Obstr_PS, form.Feather_SB, 312)}
            ' NumericUpDown raises ValueChanged only when the value actually changes. Resetting to
            ' 0 therefore makes the later set to 10 a real change, which redraws with the sides
            ' just chosen.
            form.FeatherValue.Value = 0
            sides.Item1.PerformClick()
            sides.Item2.PerformClick()
            form.FeatherValue.Value = 10
            Assert.Equal(sides.Item3, form.RectangleShape5.Location.Y)
            Assert.Equal(sides.Item3 + 134, form.RectangleShape7.Location.Y)
        Next

        ' Above ten streamers the tow ropes' inner ends still move with the doors.
        form.Streamer_No.Value = 12
        form.Obstr_SB.PerformClick()
        form.Feather_PS.PerformClick()
        ' FeatherValue is still 10 from the loop. With twelve streamers the doors sit at 310, and
        ' the rope ends follow them.
        Assert.Equal({310, 387, 397}, {form.RectangleShape5.Location.Y, form.LineShape19.Y2, form.LineShape20.Y1})
    End Sub

    <Fact>
    Public Sub OffsetIllustrationPlacesDcPlusAndMinusThenResets()
        Dim form As form1 = ShowBehindCheck()

        Assert.Equal("The Offset will not effect any calculation..." & vbCr & "Illustrating only", Assert.Single(Messages(Sub() form.CheckBox1.Checked = True)))
        Assert.True(form.Offset_SB.Enabled And form.Offset_PS.Enabled And form.Label8.Visible)
        Assert.Equal(389, form.LineShape100.Y1)

        form.Offset_SB.PerformClick()
        ' The 500 m offset shifts LineShape100 by 50 pixels from its resting 389: down to 439 for
        ' DC+, and up to 339 for DC- after the port click.
        form.Offset.Value = 500
        Assert.Equal("DC+", form.Label8.Text)
        Assert.Equal({439, 439, 439}, {form.LineShape100.Y1, form.LineShape100.Y2, form.LineShape102.Y2})
        Assert.Equal(New Point(82, 437), form.OvalShape49.Location)
        Assert.Equal("500", form.Label26.Text)

        form.Offset_PS.PerformClick()
        Assert.Equal("DC-", form.Label8.Text)
        Assert.Equal({339, 339}, {form.LineShape100.Y1, form.LineShape112.Y1})
        Assert.True(form.OvalShape51.Visible And Not form.OvalShape49.Visible)

        ' Unchecking undoes everything, not just the drawing. The value returns to 0, and the side
        ' buttons lose both their check and their Enabled state.
        form.CheckBox1.Checked = False
        Assert.Equal(0D, form.Offset.Value)
        Assert.Equal({389, "DC=", "0"}, {form.LineShape100.Y1, form.Label8.Text, form.Label26.Text})
        Assert.False(form.Offset_SB.Checked Or form.Offset_PS.Checked Or form.Offset_SB.Enabled Or form.Offset.Enabled)
        Assert.False(form.LineShape101.Visible Or form.LineShape112.Visible Or form.OvalShape51.Visible Or form.LineShape59.Visible)
    End Sub

    <Fact>
    Public Sub BannerClickPutsItBackAtItsStart()
        Dim form As form1 = ShowBehindCheck()
        form.Streamer_No.Value = 2
        form.Obstr_PS.PerformClick()
        Pump(300)
        Assert.True(form.Label23.Left > -30)

        Raise(form.Label23, "OnClick")
        Assert.Equal(New Point(-30, 635), form.Label23.Location)

        ' Label22 is moved by hand because its timer is off while port is chosen. The test shows
        ' that a click resets it even so.
        form.Label22.Left = 200
        Raise(form.Label22, "OnClick")
        Assert.Equal(New Point(-30, 120), form.Label22.Location)
    End Sub

End Class
