' Redraws parts of a diagram on the form as the user picks feather, offset and value settings, and
' validates the numeric input boxes. The two feather radio buttons move one end of each of two
' lines, using a table keyed on the streamer count plus a shift taken from the FeatherValue
' spinner. The offset controls are used in order: CheckBox1 enables the Offset_SB and Offset_PS
' radio buttons, a radio button enables the Offset spinner and shows its set of shapes, and the
' spinner then moves those shapes one pixel per ten units. Several text boxes and the CPA value
' boxes turn red when their value is not a positive number. Two timers scroll two banner labels
' across the form, and clicking a banner sends it back to its start.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Point
Imports System.Math

Partial Public Class form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The feather handlers change only Y2 of LineShape26 and only Y1 of LineShape35, so the
    ''' opposite end of each line stays wherever the designer put it.
    ''' </summary>
    Friend WithEvents LineShape26 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Feather_PS As System.Windows.Forms.RadioButton
    Friend WithEvents Feather_SB As System.Windows.Forms.RadioButton
    Friend WithEvents LineShape35 As Microsoft.VisualBasic.PowerPacks.LineShape
    ''' <summary>
    ''' Label22 and Label23 are the banners moved by Timer1 and Timer2. Each wraps back to its own
    ''' fixed row, 120 for Label22 and 635 for Label23.
    ''' </summary>
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label

    ''' <summary>
    ''' Runs on every click, even when the button is already checked. The direction is chosen from
    ''' the current Checked state of both feather buttons, not from which button raised the event.
    ''' After that, the four feather labels are shown or hidden to match.
    ''' </summary>
    Private Sub Feather_SB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Feather_SB.Click

        Dim Streamer_Count As Integer
        ' Buoy_Shift scales the spinner by 3.25 pixels per unit. The Double is rounded into an
        ' Integer with ties to even, so 10 gives 32.5 and becomes 32, and 12 gives 39.
        Dim Buoy_Shift As Integer = FeatherValue.Value * 3.25

        'message when clicking feather but there is not streamer in the water 
        If Streamer_No.Value = 0 Then
            ' Unchecking here lets the visibility test at the end hide the feather labels. The
            ' handler does not exit, so Feather_and_Obstr_on_SB and the table below still run.
            ' With a count of 0, no case matches and neither line moves.
            Feather_SB.Checked = False
            MsgBox("No use for any Feather" & vbCr & "if there are no streamers in the water...", MsgBoxStyle.Information, "Streamers Missing...")
            Feather_Nil()
        Else
            ' message when clicking feather but there is not Obstruction choice 
            If Obstr_SB.Checked = False And Obstr_PS.Checked = False Then
                ' This only warns. The rest of the handler still runs whether or not an
                ' obstruction side is chosen.
                MsgBox("Choose Obstruction side...", MsgBoxStyle.Information, "Obstr. missing...")
            End If
        End If


        'It will only deploy feather if Obstruction is choosen ( Obstr radiobutton)
        Feather_and_Obstr_on_SB()


        Streamer_Count = Streamer_No.Value

        ' Screen Y grows downward, so a starboard feather subtracts Buoy_Shift and draws both lines
        ' higher, while port adds it. For example, 5 streamers with Buoy_Shift 32 give Y2 = 328 and
        ' Y1 = 374.
        If Feather_SB.Checked = True Then

            ' From count 4 on, each odd count lowers the LineShape26 base by 10 and each even
            ' count raises the LineShape35 base by 10. The gap between the two ends grows by 10
            ' per added streamer: 27 at count 3, 36 at count 4, 46 at count 5. Counts 1 and 2 have
            ' their own bases. A count outside 1 to 20 matches no case and leaves both lines where
            ' they were.
            Select Case Streamer_Count

                Case 1
                    LineShape26.Y2 = 386 - Buoy_Shift
                    LineShape35.Y1 = 389 - Buoy_Shift

                Case 2
                    LineShape26.Y2 = 381 - Buoy_Shift
                    LineShape35.Y1 = 397 - Buoy_Shift

                Case 3
                    LineShape26.Y2 = 370 - Buoy_Shift
                    LineShape35.Y1 = 397 - Buoy_Shift

                Case 4
                    LineShape26.Y2 = 370 - Buoy_Shift
                    LineShape35.Y1 = 406 - Buoy_Shift

                Case 5
                    LineShape26.Y2 = 360 - Buoy_Shift
                    LineShape35.Y1 = 406 - Buoy_Shift

                Case 6
                    LineShape26.Y2 = 360 - Buoy_Shift
                    LineShape35.Y1 = 416 - Buoy_Shift


                Case 7
                    LineShape26.Y2 = 350 - Buoy_Shift
                    LineShape35.Y1 = 416 - Buoy_Shift

                Case 8
                    LineShape26.Y2 = 350 - Buoy_Shift
                    LineShape35.Y1 = 426 - Buoy_Shift

                Case 9
                    LineShape26.Y2 = 340 - Buoy_Shift
                    LineShape35.Y1 = 426 - Buoy_Shift

                Case 10
                    LineShape26.Y2 = 340 - Buoy_Shift
                    LineShape35.Y1 = 436 - Buoy_Shift

                Case 11
                    LineShape26.Y2 = 330 - Buoy_Shift
                    LineShape35.Y1 = 436 - Buoy_Shift

                Case 12
                    LineShape26.Y2 = 330 - Buoy_Shift
                    LineShape35.Y1 = 446 - Buoy_Shift

                Case 13
                    LineShape26.Y2 = 320 - Buoy_Shift
                    LineShape35.Y1 = 446 - Buoy_Shift

                Case 14
                    LineShape26.Y2 = 320 - Buoy_Shift
                    LineShape35.Y1 = 456 - Buoy_Shift

                Case 15
                    LineShape26.Y2 = 310 - Buoy_Shift
                    LineShape35.Y1 = 456 - Buoy_Shift

                Case 16
                    LineShape26.Y2 = 310 - Buoy_Shift
                    LineShape35.Y1 = 466 - Buoy_Shift

                Case 17
                    LineShape26.Y2 = 300 - Buoy_Shift
                    LineShape35.Y1 = 466 - Buoy_Shift

                Case 18
                    LineShape26.Y2 = 300 - Buoy_Shift
                    LineShape35.Y1 = 476 - Buoy_Shift

                Case 19
                    LineShape26.Y2 = 290 - Buoy_Shift
                    LineShape35.Y1 = 476 - Buoy_Shift

                Case 20
                    LineShape26.Y2 = 290 - Buoy_Shift
                    LineShape35.Y1 = 486 - Buoy_Shift

            End Select

        ElseIf Feather_PS.Checked = True Then

            Select Case Streamer_Count

                Case 1
                    LineShape26.Y2 = 386 + Buoy_Shift
                    LineShape35.Y1 = 389 + Buoy_Shift

                Case 2
                    LineShape26.Y2 = 381 + Buoy_Shift
                    LineShape35.Y1 = 397 + Buoy_Shift

                Case 3
                    LineShape26.Y2 = 370 + Buoy_Shift
                    LineShape35.Y1 = 397 + Buoy_Shift

                Case 4
                    LineShape26.Y2 = 370 + Buoy_Shift
                    LineShape35.Y1 = 406 + Buoy_Shift

                Case 5
                    LineShape26.Y2 = 360 + Buoy_Shift
                    LineShape35.Y1 = 406 + Buoy_Shift

                Case 6
                    LineShape26.Y2 = 360 + Buoy_Shift
                    LineShape35.Y1 = 416 + Buoy_Shift

                Case 7
                    LineShape26.Y2 = 350 + Buoy_Shift
                    LineShape35.Y1 = 416 + Buoy_Shift

                Case 8
                    LineShape26.Y2 = 350 + Buoy_Shift
                    LineShape35.Y1 = 426 + Buoy_Shift

                Case 9
                    LineShape26.Y2 = 340 + Buoy_Shift
                    LineShape35.Y1 = 426 + Buoy_Shift

                Case 10
                    LineShape26.Y2 = 340 + Buoy_Shift
                    LineShape35.Y1 = 436 + Buoy_Shift

                Case 11
                    LineShape26.Y2 = 330 + Buoy_Shift
                    LineShape35.Y1 = 436 + Buoy_Shift

                Case 12
                    LineShape26.Y2 = 330 + Buoy_Shift
                    LineShape35.Y1 = 446 + Buoy_Shift

                Case 13
                    LineShape26.Y2 = 320 + Buoy_Shift
                    LineShape35.Y1 = 446 + Buoy_Shift

                Case 14
                    LineShape26.Y2 = 320 + Buoy_Shift
                    LineShape35.Y1 = 456 + Buoy_Shift

                Case 15
                    LineShape26.Y2 = 310 + Buoy_Shift
                    LineShape35.Y1 = 456 + Buoy_Shift

                Case 16
                    LineShape26.Y2 = 310 + Buoy_Shift
                    LineShape35.Y1 = 466 + Buoy_Shift

                Case 17
                    LineShape26.Y2 = 300 + Buoy_Shift
                    LineShape35.Y1 = 466 + Buoy_Shift

                Case 18
                    LineShape26.Y2 = 300 + Buoy_Shift
                    LineShape35.Y1 = 476 + Buoy_Shift

                Case 19
                    LineShape26.Y2 = 290 + Buoy_Shift
                    LineShape35.Y1 = 476 + Buoy_Shift

                Case 20
                    LineShape26.Y2 = 290 + Buoy_Shift
                    LineShape35.Y1 = 486 + Buoy_Shift

            End Select

        End If

        ' Checked is read after the zero-streamer branch above may have cleared it. So the labels
        ' disappear in that case, unless the other feather button is still checked.
        If Feather_SB.Checked = True Or Feather_PS.Checked = True Then

            Label52.Visible = True
            Label53.Visible = True
            Label56.Visible = True
            Label57.Visible = True

        Else
            Label52.Visible = False
            Label53.Visible = False
            Label56.Visible = False
            Label57.Visible = False
        End If


    End Sub


    ''' <summary>
    ''' Same steps as Feather_SB_Click. The only differences are that this handler clears Feather_PS
    ''' when there are no streamers and that it calls Feather_and_Obstr_on_PS instead of the
    ''' starboard routine.
    ''' </summary>
    Private Sub Feather_PS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Feather_PS.Click
        Dim Streamer_Count As Integer
        Dim Buoy_Shift As Integer = FeatherValue.Value * 3.25

        'message when clicking feather but there is not streamer in the water 
        If Streamer_No.Value = 0 Then
            Feather_PS.Checked = False
            MsgBox("No use for any Feather" & vbCr & "if there are no streamers in the water...", MsgBoxStyle.Information, "Streamers Missing...")
            Feather_Nil()
        Else

            ' message when clicking feather but there is not Obstruction choice 
            If Obstr_SB.Checked = False And Obstr_PS.Checked = False Then
                MsgBox("Choose Obstruction side...", MsgBoxStyle.Information, "Obstr. missing...")
            End If
        End If

        'It will only deploy feather if Obstruction is choosen ( Obstr radiobutton)
        Feather_and_Obstr_on_PS()


        ' Same count table as Feather_SB_Click, counts 1 to 20.
        Streamer_Count = Streamer_No.Value

        ' Starboard is tested first, so if both feather buttons were ever checked at once, the
        ' lines would be drawn with the shift subtracted.
        If Feather_SB.Checked = True Then

            Select Case Streamer_Count

                Case 1
                    LineShape26.Y2 = 386 - Buoy_Shift
                    LineShape35.Y1 = 389 - Buoy_Shift

                Case 2
                    LineShape26.Y2 = 381 - Buoy_Shift
                    LineShape35.Y1 = 397 - Buoy_Shift

                Case 3
                    LineShape26.Y2 = 370 - Buoy_Shift
                    LineShape35.Y1 = 397 - Buoy_Shift

                Case 4
                    LineShape26.Y2 = 370 - Buoy_Shift
                    LineShape35.Y1 = 406 - Buoy_Shift

                Case 5
                    LineShape26.Y2 = 360 - Buoy_Shift
                    LineShape35.Y1 = 406 - Buoy_Shift

                Case 6
                    LineShape26.Y2 = 360 - Buoy_Shift
                    LineShape35.Y1 = 416 - Buoy_Shift

                Case 7
                    LineShape26.Y2 = 350 - Buoy_Shift
                    LineShape35.Y1 = 416 - Buoy_Shift

                Case 8
                    LineShape26.Y2 = 350 - Buoy_Shift
                    LineShape35.Y1 = 426 - Buoy_Shift

                Case 9
                    LineShape26.Y2 = 340 - Buoy_Shift
                    LineShape35.Y1 = 426 - Buoy_Shift

                Case 10
                    LineShape26.Y2 = 340 - Buoy_Shift
                    LineShape35.Y1 = 436 - Buoy_Shift

                Case 11
                    LineShape26.Y2 = 330 - Buoy_Shift
                    LineShape35.Y1 = 436 - Buoy_Shift

                Case 12
                    LineShape26.Y2 = 330 - Buoy_Shift
                    LineShape35.Y1 = 446 - Buoy_Shift

                Case 13
                    LineShape26.Y2 = 320 - Buoy_Shift
                    LineShape35.Y1 = 446 - Buoy_Shift

                Case 14
                    LineShape26.Y2 = 320 - Buoy_Shift
                    LineShape35.Y1 = 456 - Buoy_Shift

                Case 15
                    LineShape26.Y2 = 310 - Buoy_Shift
                    LineShape35.Y1 = 456 - Buoy_Shift

                Case 16
                    LineShape26.Y2 = 310 - Buoy_Shift
                    LineShape35.Y1 = 466 - Buoy_Shift

                Case 17
                    LineShape26.Y2 = 300 - Buoy_Shift
                    LineShape35.Y1 = 466 - Buoy_Shift

                Case 18
                    LineShape26.Y2 = 300 - Buoy_Shift
                    LineShape35.Y1 = 476 - Buoy_Shift

                Case 19
                    LineShape26.Y2 = 290 - Buoy_Shift
                    LineShape35.Y1 = 476 - Buoy_Shift

                Case 20
                    LineShape26.Y2 = 290 - Buoy_Shift
                    LineShape35.Y1 = 486 - Buoy_Shift

            End Select

        ElseIf Feather_PS.Checked = True Then

            Select Case Streamer_Count

                Case 1
                    LineShape26.Y2 = 386 + Buoy_Shift
                    LineShape35.Y1 = 389 + Buoy_Shift

                Case 2
                    LineShape26.Y2 = 381 + Buoy_Shift
                    LineShape35.Y1 = 397 + Buoy_Shift

                Case 3
                    LineShape26.Y2 = 370 + Buoy_Shift
                    LineShape35.Y1 = 397 + Buoy_Shift

                Case 4
                    LineShape26.Y2 = 370 + Buoy_Shift
                    LineShape35.Y1 = 406 + Buoy_Shift

                Case 5
                    LineShape26.Y2 = 360 + Buoy_Shift
                    LineShape35.Y1 = 406 + Buoy_Shift

                Case 6
                    LineShape26.Y2 = 360 + Buoy_Shift
                    LineShape35.Y1 = 416 + Buoy_Shift

                Case 7
                    LineShape26.Y2 = 350 + Buoy_Shift
                    LineShape35.Y1 = 416 + Buoy_Shift

                Case 8
                    LineShape26.Y2 = 350 + Buoy_Shift
                    LineShape35.Y1 = 426 + Buoy_Shift

                Case 9
                    LineShape26.Y2 = 340 + Buoy_Shift
                    LineShape35.Y1 = 426 + Buoy_Shift

                Case 10
                    LineShape26.Y2 = 340 + Buoy_Shift
                    LineShape35.Y1 = 436 + Buoy_Shift

                Case 11
                    LineShape26.Y2 = 330 + Buoy_Shift
                    LineShape35.Y1 = 436 + Buoy_Shift

                Case 12
                    LineShape26.Y2 = 330 + Buoy_Shift
                    LineShape35.Y1 = 446 + Buoy_Shift

                Case 13
                    LineShape26.Y2 = 320 + Buoy_Shift
                    LineShape35.Y1 = 446 + Buoy_Shift

                Case 14
                    LineShape26.Y2 = 320 + Buoy_Shift
                    LineShape35.Y1 = 456 + Buoy_Shift

                Case 15
                    LineShape26.Y2 = 310 + Buoy_Shift
                    LineShape35.Y1 = 456 + Buoy_Shift

                Case 16
                    LineShape26.Y2 = 310 + Buoy_Shift
                    LineShape35.Y1 = 466 + Buoy_Shift

                Case 17
                    LineShape26.Y2 = 300 + Buoy_Shift
                    LineShape35.Y1 = 466 + Buoy_Shift

                Case 18
                    LineShape26.Y2 = 300 + Buoy_Shift
                    LineShape35.Y1 = 476 + Buoy_Shift

                Case 19
                    LineShape26.Y2 = 290 + Buoy_Shift
                    LineShape35.Y1 = 476 + Buoy_Shift

                Case 20
                    LineShape26.Y2 = 290 + Buoy_Shift
                    LineShape35.Y1 = 486 + Buoy_Shift

            End Select

        End If


        ' As in the starboard handler, the labels follow whichever feather button is checked after
        ' the branches above have run.
        If Feather_SB.Checked = True Or Feather_PS.Checked = True Then

            Label52.Visible = True
            Label53.Visible = True
            Label56.Visible = True
            Label57.Visible = True

        Else

            Label52.Visible = False
            Label53.Visible = False
            Label56.Visible = False
            Label57.Visible = False
        End If


    End Sub

    ''' <summary>
    ''' StreamerDist_X is run before the colour check, so the distances are recomputed for every
    ''' value, including zero or negative ones that turn the box red.
    ''' </summary>
    Private Sub CPA_ValueBox_SB_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CPA_ValueBox_SB.ValueChanged

        StreamerDist_X()

        If CPA_ValueBox_SB.Value <= 0 Then
            CPA_ValueBox_SB.BackColor = Color.Red
        Else
            CPA_ValueBox_SB.BackColor = Color.Cyan
        End If


    End Sub

    ''' <summary>
    ''' Port mirror of the starboard box: recompute first, then red for a value of zero or less and
    ''' cyan otherwise.
    ''' </summary>
    Private Sub CPA_ValueBox_PS_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CPA_ValueBox_PS.ValueChanged

        StreamerDist_X()

        If CPA_ValueBox_PS.Value <= 0 Then
            CPA_ValueBox_PS.BackColor = Color.Red
        Else
            CPA_ValueBox_PS.BackColor = Color.Cyan
        End If

    End Sub

    ''' <summary>
    ''' Checking the box puts the offset display at its baseline and unlocks the side choice.
    ''' Unchecking it zeroes the offset and hides every offset shape.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            MsgBox("The Offset will not effect any calculation..." & vbCr & "Illustrating only", MsgBoxStyle.OkOnly, "Offset info...")

            ' Both ends are set to the same Y, so the line lies flat at the baseline 389. The
            ' labels below are placed at 383, six pixels higher.
            LineShape100.Y1 = 389
            LineShape100.Y2 = 389

            Label9.Visible = True
            Label8.Visible = True
            Label9.Enabled = True
            Label8.Enabled = True
            Label26.Visible = True
            Label26.Text = FormatNumber(Offset.Value, 0)
            Label26.Enabled = True
            Label9.Location = New System.Drawing.Point(23, 383)
            Label8.Location = New System.Drawing.Point(23, 383)
            Label26.Location = New System.Drawing.Point(48, 383)
            ' Only the side radio buttons are enabled here. The Offset spinner itself becomes
            ' enabled only when one of their CheckedChanged handlers runs.
            Offset_SB.Enabled = True
            Offset_PS.Enabled = True
            Label9.Enabled = True
            Label8.Enabled = True
            Label26.Enabled = True

        End If


        If CheckBox1.Checked = False Then

            ' Zeroing the value while a side button is still checked makes Offset_ValueChanged
            ' draw the moved shapes back at the 389 baseline before the buttons are cleared.
            Offset.Value = 0
            ' Clearing a side button that was checked raises its CheckedChanged handler. That
            ' handler does not test Checked, so it shows its shapes, enables Offset and sets
            ' Label8 to DC+ or DC-.
            Offset_SB.Checked = False
            Offset_PS.Checked = False
            Offset_SB.Enabled = False
            Offset_PS.Enabled = False
            ' This must come after the buttons are cleared, because their handlers set
            ' Offset.Enabled back to True.
            Offset.Enabled = False

            ' These hide calls also come after the buttons are cleared, so they override whatever
            ' the CheckedChanged handlers just made visible.
            LineShape101.Visible = False
            OvalShape50.Visible = False
            OvalShape49.Visible = False
            OvalShape51.Visible = False
            LineShape102.Visible = False
            LineShape112.Visible = False
            LineShape59.Visible = False
            LineShape60.Visible = False
            LineShape21.Visible = False
            LineShape42.Visible = False
            ' Restores the neutral text, overwriting the DC+ or DC- written by the side handler
            ' that ran on uncheck.
            Label8.Text = "DC="
            Label9.Enabled = False
            Label8.Enabled = False
            Label26.Text = FormatNumber(Offset.Value, 0)
            Label26.Enabled = False

        End If

    End Sub

    ''' <summary>
    ''' Moves the offset shapes for the checked side: starboard shifts them down, port shifts them
    ''' up, by one pixel per ten offset units.
    ''' </summary>
    Private Sub Offset_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Offset.ValueChanged
        Dim Offs As Integer
        ' Convert.ToInt32 rounds to the nearest whole number, with ties to even.
        Offs = Convert.ToInt32(Offset.Value)

        If Offset_SB.Checked = True Then

            ' The Double results are rounded back to whole pixels. For example, Offs = 150 gives
            ' 389 + 15 = 404 for the line, 402 for the oval and 398 for Label9.
            LineShape100.Y1 = 389 + ((Offs) * 0.1)
            LineShape100.Y2 = 389 + (Offs * 0.1)
            LineShape102.Y2 = 389 + (Offs * 0.1)
            OvalShape49.Location = New Drawing.Point(82, 387 + Offs * 0.1)
            Label9.Location = New Drawing.Point(23, 383 + Offs * 0.1)
            ' Label8 and Label26 stay at the baseline row. Only Label9 follows the offset.
            Label8.Location = New Drawing.Point(23, 383)
            Label26.Location = New System.Drawing.Point(48, 383)
            Label26.Text = FormatNumber(Offset.Value, 0)

        End If

        ' The two Ifs are independent. If neither side button is checked, nothing moves, although
        ' the value has still changed.
        If Offset_PS.Checked = True Then

            ' Port subtracts instead, so the same offset of 150 puts the line at 374, the oval at
            ' 372 and Label9 at 368.
            LineShape100.Y1 = 389 - (Offs * 0.1)
            LineShape100.Y2 = 389 - (Offs * 0.1)
            LineShape112.Y1 = 389 - (Offs * 0.1)
            OvalShape51.Location = New Drawing.Point(82, 387 - Offs * 0.1)
            Label9.Location = New Drawing.Point(23, 383 - Offs * 0.1)
            Label8.Location = New Drawing.Point(23, 383)
            Label26.Location = New System.Drawing.Point(48, 383)
            Label26.Text = FormatNumber(Offset.Value, 0)

        End If

    End Sub

    ''' <summary>
    ''' Runs when Offset_SB becomes checked and also when it becomes unchecked, because Checked is
    ''' never tested. It shows the starboard shapes and hides the port ones.
    ''' </summary>
    Private Sub Offset_SB_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Offset_SB.CheckedChanged
        Label9.Enabled = True
        Offset.Enabled = True
        LineShape101.Visible = True
        OvalShape50.Visible = True
        OvalShape49.Visible = True
        OvalShape51.Visible = False
        LineShape102.Visible = True
        LineShape112.Visible = False
        LineShape59.Visible = False
        LineShape60.Visible = False
        LineShape21.Visible = True
        LineShape42.Visible = True
        Label8.Text = "DC+"

        ' Positions the shapes from the current value straight away, so switching sides with a
        ' nonzero offset redraws them without waiting for a value change. An offset of 0 puts them
        ' at the 389 baseline.
        LineShape100.Y1 = 389 + (Offset.Value * 0.1)
        LineShape100.Y2 = 389 + (Offset.Value * 0.1)
        LineShape102.Y2 = 389 + (Offset.Value * 0.1)
        OvalShape49.Location = New Drawing.Point(82, 387 + Offset.Value * 0.1)
        Label9.Location = New Drawing.Point(23, 383 + Offset.Value * 0.1)
        Label8.Location = New Drawing.Point(23, 383)
        Label26.Text = FormatNumber(Offset.Value, 0)

    End Sub


    ''' <summary>
    ''' Port counterpart of Offset_SB_CheckedChanged. The two handlers show and hide the same shapes
    ''' in opposite ways, which leaves only the current side's oval and connector lines visible.
    ''' Like the starboard one, it also runs on uncheck.
    ''' </summary>
    Private Sub Offset_PS_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Offset_PS.CheckedChanged
        Label9.Enabled = True
        Offset.Enabled = True
        LineShape101.Visible = True
        OvalShape50.Visible = True
        OvalShape49.Visible = False
        OvalShape51.Visible = True
        LineShape102.Visible = False
        LineShape112.Visible = True
        LineShape59.Visible = True
        LineShape60.Visible = True
        LineShape21.Visible = False
        LineShape42.Visible = False
        Label8.Text = "DC-"

        ' Subtracting moves the port shapes up the screen, by the same one pixel per ten units as
        ' the starboard side.
        LineShape100.Y1 = 389 - (Offset.Value * 0.1)
        LineShape100.Y2 = 389 - (Offset.Value * 0.1)
        LineShape112.Y1 = 389 - (Offset.Value * 0.1)
        OvalShape51.Location = New Drawing.Point(82, 387 - Offset.Value * 0.1)
        Label9.Location = New Drawing.Point(23, 383 - Offset.Value * 0.1)
        Label8.Location = New Drawing.Point(23, 383)
        Label26.Text = FormatNumber(Offset.Value, 0)

    End Sub

    Private Sub Offset_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Offset.KeyDown
    End Sub

    Private Sub Offset_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Offset.KeyPress
    End Sub

    Private Sub Offset_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Offset.KeyUp
    End Sub

    ''' <summary>
    ''' Double.TryParse uses the current culture, so the decimal separator follows the user's
    ''' locale. Empty or non-numeric text fails the parse and turns the box red, as do zero and
    ''' negative numbers.
    ''' </summary>
    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        Dim value As Double
        If Not Double.TryParse(TextBox2.Text, value) OrElse value <= 0 Then
            TextBox2.BackColor = Color.Red
        Else
            TextBox2.BackColor = Color.LemonChiffon

        End If

    End Sub

    ''' <summary>
    ''' Same rule as TextBox2: red unless the text parses to a number above zero.
    ''' </summary>
    Private Sub TextBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox5.TextChanged
        Dim value As Double
        If Not Double.TryParse(TextBox5.Text, value) OrElse value <= 0 Then
            TextBox5.BackColor = Color.Red
        Else
            TextBox5.BackColor = Color.LemonChiffon

        End If
    End Sub

    ''' <summary>
    ''' Same positive-number check, applied to TextBox1.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        Dim value As Double
        If Not Double.TryParse(TextBox1.Text, value) OrElse value <= 0 Then
            TextBox1.BackColor = Color.Red
        Else
            TextBox1.BackColor = Color.LemonChiffon

        End If

    End Sub

    ''' <summary>
    ''' Same positive-number check, applied to TextBox3.
    ''' </summary>
    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
        Dim value As Double
        If Not Double.TryParse(TextBox3.Text, value) OrElse value <= 0 Then
            TextBox3.BackColor = Color.Red
        Else
            TextBox3.BackColor = Color.LemonChiffon

        End If

    End Sub

    ''' <summary>
    ''' Same positive-number check, applied to TextBox4.
    ''' </summary>
    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged
        Dim value As Double
        If Not Double.TryParse(TextBox4.Text, value) OrElse value <= 0 Then
            TextBox4.BackColor = Color.Red
        Else
            TextBox4.BackColor = Color.LemonChiffon

        End If

    End Sub

    ''' <summary>
    ''' Same positive-number check, applied to TextBox6.
    ''' </summary>
    Private Sub TextBox6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox6.TextChanged
        Dim value As Double
        If Not Double.TryParse(TextBox6.Text, value) OrElse value <= 0 Then
            TextBox6.BackColor = Color.Red
        Else
            TextBox6.BackColor = Color.LemonChiffon

        End If

    End Sub

    ''' <summary>
    ''' One handler serves four boxes. It works on whichever box raised the event through sender, so
    ''' the DirectCast relies on only TextBox controls being listed in Handles.
    ''' </summary>
    Private Sub TextBox9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox9.TextChanged, TextBox10.TextChanged, TextBox11.TextChanged, TextBox12.TextChanged
        Dim box As TextBox = DirectCast(sender, TextBox)
        Dim value As Double
        If Not Double.TryParse(box.Text, value) OrElse value <= 0 Then
            box.BackColor = Color.Red
        Else
            box.BackColor = Color.LemonChiffon

        End If

    End Sub

    ''' <summary>
    ''' Form3 stays visible only while the pointer is over Button1, because MouseLeave hides it
    ''' again. With no streamers, a message box appears instead.
    ''' </summary>
    Private Sub Button1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseHover
        If Streamer_No.Value = 0 Then
            MsgBox("No streamers deployed...", MsgBoxStyle.Information, "Details")
        Else
            Form3.Visible = True
        End If
    End Sub


    Private Sub Button1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseLeave
        Form3.Visible = False
    End Sub

    ''' <summary>
    ''' Moves Label22 one pixel right per tick.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        Dim HowFast As Integer = 1

        ' Animate the banner label.
        If Label22.Left >= Me.ClientSize.Width - 50 Then
            Label22.Location = New Drawing.Point(-30, 120)

        End If
        ' The step is applied after the wrap, so a wrapped label ends the tick at x = -29.
        Label22.Left += HowFast
    End Sub

    ''' <summary>
    ''' Same scrolling as Timer1_Tick, but for Label23 on row 635.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick

        Dim HowFast As Integer = 1

        ' Animate the banner label.
        If Label23.Left >= Me.ClientSize.Width - 50 Then
            Label23.Location = New Drawing.Point(-30, 635)

        End If
        Label23.Left += HowFast
    End Sub

    ''' <summary>
    ''' Uses the same start point as the Timer1 wrap, so scrolling continues smoothly from the left
    ''' edge.
    ''' </summary>
    Private Sub Label22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label22.Click

        ' When the user clicks the Label, set it back to the left.
        Label22.Location = New Drawing.Point(-30, 120)

    End Sub

    Private Sub Label52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label52.Click
    End Sub

    ''' <summary>
    ''' Sends Label23 to the same start point that Timer2_Tick wraps it to.
    ''' </summary>
    Private Sub Label23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label23.Click
        Label23.Location = New Drawing.Point(-30, 635)
    End Sub

End Class
