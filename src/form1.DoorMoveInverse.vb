' Moves a fixed group of rectangle and line shapes on form1 up or down to draw one of two mirrored
' layouts, chosen by the Obstr_PS and Obstr_SB check boxes. Barovane_Move_Inverse first turns
' FeatherValue into the offset Head_Shift. Then, for each checked box, it picks a top and a bottom
' Y value from Streamer_No and applies them with that offset. RectangleShape5 and RectangleShape7
' mark the two ends, and the line endpoints are set from the same numbers so the lines stay joined
' to the markers. Head_Shift is a form field that is written here and read by every assignment
' after it.
Partial Public Class form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Sets only absolute coordinates, so calling it again with the same inputs gives the same
    ''' layout instead of moving the shapes further. If neither box is checked, only Head_Shift
    ''' changes and no shape moves. If both boxes are checked and Streamer_No matches a case, the
    ''' port block runs first and the starboard block then sets every one of the same properties
    ''' again, so the starboard layout is what stays on screen.
    ''' </summary>
    Public Sub Barovane_Move_Inverse()

        ' Scales FeatherValue by 0.4 to get a pixel offset. For example, a value of 25 gives
        ' Head_Shift = 10. Decimal times Double yields a Double, so Head_Shift can be fractional.
        Head_Shift = FeatherValue.Value * 0.4


        ' On the port side Head_Shift is subtracted, which moves the shapes up the form toward
        ' smaller Y. The starboard block below mirrors this by adding Head_Shift.
        If Obstr_PS.Checked = True Then


            ' Cases are tested from the top down and the first match wins, so the listed counts
            ' from 20 to 11 must come before the catch-all Case Is > -1. Each case sets a top
            ' marker Y and a bottom marker Y. Removing one cable moves one end 10 pixels inward,
            ' taking the ends in turn: 20 gives 266 and 500, 19 gives 266 and 490, and 18 gives
            ' 276 and 490.
            Select Case (Streamer_No.Value)

                ' With 20 cables the two markers are 234 pixels apart (500 - 266). Each cable
                ' fewer narrows the gap by 10, down to 134 in the catch-all case (450 - 316).
                Case 20

                    ' RectangleShape9 is shown for 17 to 20 cables and RectangleShape10 only for
                    ' 18 to 20. Every lower case hides both, so lowering the count clears them.
                    RectangleShape9.Visible = True
                    RectangleShape10.Visible = True

                    ' Point takes Integer coordinates, so a fractional result is rounded to the
                    ' nearest whole pixel, with halves going to the even neighbour. For example,
                    ' with Head_Shift = 10 this puts the marker at 256.
                    RectangleShape5.Location = New Point(338, 266 - Head_Shift)
                    ' The lines at the top marker follow a fixed rule: LineShape17.Y1 and
                    ' LineShape19.Y1 sit 10 pixels below the marker's Y, and LineShape25.Y2 equals
                    ' it. Changing a marker Y in any case means changing these three values with
                    ' it.
                    LineShape17.Y1 = 276 - Head_Shift
                    LineShape25.Y2 = 266 - Head_Shift
                    LineShape19.Y1 = 276 - Head_Shift
                    ' The inner ends at 383 and 393 also shift by Head_Shift, so the whole spread
                    ' moves instead of stretching.
                    LineShape19.Y2 = 383 - Head_Shift

                    ' The bottom group uses the same pattern. LineShape18.Y2 and LineShape20.Y2
                    ' equal RectangleShape7's Y, and LineShape34.Y1 is 11 pixels below it, so 500
                    ' gives 511 here.
                    RectangleShape7.Location = New Point(338, 500 - Head_Shift)
                    LineShape18.Y2 = 500 - Head_Shift
                    LineShape34.Y1 = 511 - Head_Shift
                    LineShape20.Y2 = 500 - Head_Shift
                    ' LineShape20 runs from the fixed inner point 393 to the bottom marker, just
                    ' as LineShape19 runs from just below the top marker to 383. Only the outer
                    ' ends change between cases.
                    LineShape20.Y1 = 393 - Head_Shift


                ' 19 keeps the top marker of 20 and moves only the bottom marker up by 10, to 490.
                Case 19

                    RectangleShape9.Visible = True
                    RectangleShape10.Visible = True

                    RectangleShape5.Location = New Point(338, 266 - Head_Shift)
                    LineShape17.Y1 = 276 - Head_Shift
                    LineShape25.Y2 = 266 - Head_Shift
                    LineShape19.Y1 = 276 - Head_Shift
                    LineShape19.Y2 = 383 - Head_Shift

                    RectangleShape7.Location = New Point(338, 490 - Head_Shift)
                    LineShape18.Y2 = 490 - Head_Shift
                    LineShape34.Y1 = 501 - Head_Shift
                    LineShape20.Y2 = 490 - Head_Shift
                    LineShape20.Y1 = 393 - Head_Shift

                ' 18 keeps the bottom marker of 19 at 490 and moves the top marker down by 10, to
                ' 276. From here on, each odd count moves the bottom marker and each even count
                ' moves the top one.
                Case 18

                    RectangleShape9.Visible = True
                    RectangleShape10.Visible = True

                    RectangleShape5.Location = New Point(338, 276 - Head_Shift)
                    LineShape17.Y1 = 286 - Head_Shift
                    LineShape25.Y2 = 276 - Head_Shift
                    LineShape19.Y1 = 286 - Head_Shift
                    LineShape19.Y2 = 383 - Head_Shift

                    RectangleShape7.Location = New Point(338, 490 - Head_Shift)
                    LineShape18.Y2 = 490 - Head_Shift
                    LineShape34.Y1 = 501 - Head_Shift
                    LineShape20.Y2 = 490 - Head_Shift
                    LineShape20.Y1 = 393 - Head_Shift

                ' 17 is the only count that shows RectangleShape9 while hiding RectangleShape10.
                Case 17

                    RectangleShape9.Visible = True
                    RectangleShape10.Visible = False

                    RectangleShape5.Location = New Point(338, 276 - Head_Shift)
                    LineShape17.Y1 = 286 - Head_Shift
                    LineShape25.Y2 = 276 - Head_Shift
                    LineShape19.Y1 = 286 - Head_Shift
                    LineShape19.Y2 = 383 - Head_Shift

                    RectangleShape7.Location = New Point(338, 480 - Head_Shift)
                    LineShape18.Y2 = 480 - Head_Shift
                    LineShape34.Y1 = 491 - Head_Shift
                    LineShape20.Y2 = 480 - Head_Shift
                    LineShape20.Y1 = 393 - Head_Shift

                ' From 16 down, both RectangleShape9 and RectangleShape10 are hidden, so the
                ' remaining cases differ only in the marker positions.
                Case 16

                    RectangleShape9.Visible = False
                    RectangleShape10.Visible = False

                    RectangleShape5.Location = New Point(338, 286 - Head_Shift)
                    LineShape17.Y1 = 296 - Head_Shift
                    LineShape25.Y2 = 286 - Head_Shift
                    LineShape19.Y1 = 296 - Head_Shift
                    LineShape19.Y2 = 383 - Head_Shift

                    RectangleShape7.Location = New Point(338, 480 - Head_Shift)
                    LineShape18.Y2 = 480 - Head_Shift
                    LineShape34.Y1 = 491 - Head_Shift
                    LineShape20.Y2 = 480 - Head_Shift
                    LineShape20.Y1 = 393 - Head_Shift

                ' 15 moves only the bottom marker, from 480 to 470, and keeps the top marker at
                ' 286 from 16.
                Case 15

                    RectangleShape9.Visible = False
                    RectangleShape10.Visible = False

                    RectangleShape5.Location = New Point(338, 286 - Head_Shift)
                    LineShape17.Y1 = 296 - Head_Shift
                    LineShape25.Y2 = 286 - Head_Shift
                    LineShape19.Y1 = 296 - Head_Shift
                    LineShape19.Y2 = 383 - Head_Shift

                    RectangleShape7.Location = New Point(338, 470 - Head_Shift)
                    LineShape18.Y2 = 470 - Head_Shift
                    LineShape34.Y1 = 481 - Head_Shift
                    LineShape20.Y2 = 470 - Head_Shift
                    LineShape20.Y1 = 393 - Head_Shift

                ' 14 moves the top marker to 296 and keeps the bottom at 470, a gap of 174 pixels.
                ' Head_Shift does not change the gap, because both ends shift by the same amount.
                Case 14

                    RectangleShape9.Visible = False
                    RectangleShape10.Visible = False

                    RectangleShape5.Location = New Point(338, 296 - Head_Shift)
                    LineShape17.Y1 = 306 - Head_Shift
                    LineShape25.Y2 = 296 - Head_Shift
                    LineShape19.Y1 = 306 - Head_Shift
                    LineShape19.Y2 = 383 - Head_Shift

                    RectangleShape7.Location = New Point(338, 470 - Head_Shift)
                    LineShape18.Y2 = 470 - Head_Shift
                    LineShape34.Y1 = 481 - Head_Shift
                    LineShape20.Y2 = 470 - Head_Shift
                    LineShape20.Y1 = 393 - Head_Shift

                Case 13

                    RectangleShape9.Visible = False
                    RectangleShape10.Visible = False

                    RectangleShape5.Location = New Point(338, 296 - Head_Shift)
                    LineShape17.Y1 = 306 - Head_Shift
                    LineShape25.Y2 = 296 - Head_Shift
                    LineShape19.Y1 = 306 - Head_Shift
                    LineShape19.Y2 = 383 - Head_Shift

                    RectangleShape7.Location = New Point(338, 460 - Head_Shift)
                    LineShape18.Y2 = 460 - Head_Shift
                    LineShape34.Y1 = 471 - Head_Shift
                    LineShape20.Y2 = 460 - Head_Shift
                    LineShape20.Y1 = 393 - Head_Shift

                Case 12

                    RectangleShape9.Visible = False
                    RectangleShape10.Visible = False

                    RectangleShape5.Location = New Point(338, 306 - Head_Shift)
                    LineShape17.Y1 = 316 - Head_Shift
                    LineShape25.Y2 = 306 - Head_Shift
                    LineShape19.Y1 = 316 - Head_Shift
                    LineShape19.Y2 = 383 - Head_Shift

                    RectangleShape7.Location = New Point(338, 460 - Head_Shift)
                    LineShape18.Y2 = 460 - Head_Shift
                    LineShape34.Y1 = 471 - Head_Shift
                    LineShape20.Y2 = 460 - Head_Shift
                    LineShape20.Y1 = 393 - Head_Shift

                ' 11 is the lowest listed count. It shares its bottom Y of 450 with the catch-all,
                ' which only moves the top marker further down, to 316.
                Case 11

                    RectangleShape9.Visible = False
                    RectangleShape10.Visible = False

                    RectangleShape5.Location = New Point(338, 306 - Head_Shift)
                    LineShape17.Y1 = 316 - Head_Shift
                    LineShape25.Y2 = 306 - Head_Shift
                    LineShape19.Y1 = 316 - Head_Shift
                    LineShape19.Y2 = 383 - Head_Shift

                    RectangleShape7.Location = New Point(338, 450 - Head_Shift)
                    LineShape18.Y2 = 450 - Head_Shift
                    LineShape34.Y1 = 461 - Head_Shift
                    LineShape20.Y2 = 450 - Head_Shift
                    LineShape20.Y1 = 393 - Head_Shift

                ' Is > -1 catches any value greater than -1 that no earlier case matched, such as
                ' 0 to 10 or anything above 20. All of these are drawn with a top of 316 and a
                ' bottom of 450. A value of -1 or below matches no case, so the port shapes keep
                ' whatever positions they already had.
                Case Is > -1

                    RectangleShape9.Visible = False
                    RectangleShape10.Visible = False

                    RectangleShape5.Location = New Point(338, 316 - Head_Shift)
                    LineShape17.Y1 = 326 - Head_Shift
                    LineShape25.Y2 = 316 - Head_Shift
                    LineShape19.Y1 = 326 - Head_Shift
                    LineShape19.Y2 = 383 - Head_Shift

                    RectangleShape7.Location = New Point(338, 450 - Head_Shift)
                    LineShape18.Y2 = 450 - Head_Shift
                    LineShape34.Y1 = 461 - Head_Shift
                    LineShape20.Y2 = 450 - Head_Shift
                    LineShape20.Y1 = 393 - Head_Shift


            End Select

        End If


        ' Uses the same tables as the port side, with Head_Shift added instead of subtracted.
        If Obstr_SB.Checked = True Then


            ' Uses the same case values and base Y values as the port block, so for a given count
            ' the two sides differ only in the sign of Head_Shift. A change to one table needs the
            ' same change here.
            Select Case (Streamer_No.Value)

                ' For the same inputs the two layouts are 2 × Head_Shift apart, which is 20 pixels
                ' when Head_Shift is 10.
                Case 20

                    RectangleShape9.Visible = True
                    RectangleShape10.Visible = True

                    ' With Head_Shift = 10 and 20 cables, this puts the top marker at 276 and the
                    ' bottom marker at 510.
                    RectangleShape5.Location = New Point(338, 266 + Head_Shift)
                    LineShape17.Y1 = 276 + Head_Shift
                    LineShape25.Y2 = 266 + Head_Shift
                    LineShape19.Y1 = 276 + Head_Shift
                    LineShape19.Y2 = 383 + Head_Shift

                    RectangleShape7.Location = New Point(338, 500 + Head_Shift)
                    LineShape18.Y2 = 500 + Head_Shift
                    ' LineShape34.Y1 stays 11 pixels below the bottom marker here too. With
                    ' Head_Shift = 10 and 20 cables it comes to 521.
                    LineShape34.Y1 = 511 + Head_Shift
                    LineShape20.Y2 = 500 + Head_Shift
                    LineShape20.Y1 = 393 + Head_Shift


                Case 19

                    RectangleShape9.Visible = True
                    RectangleShape10.Visible = True

                    RectangleShape5.Location = New Point(338, 266 + Head_Shift)
                    LineShape17.Y1 = 276 + Head_Shift
                    LineShape25.Y2 = 266 + Head_Shift
                    LineShape19.Y1 = 276 + Head_Shift
                    LineShape19.Y2 = 383 + Head_Shift

                    RectangleShape7.Location = New Point(338, 490 + Head_Shift)
                    LineShape18.Y2 = 490 + Head_Shift
                    LineShape34.Y1 = 501 + Head_Shift
                    LineShape20.Y2 = 490 + Head_Shift
                    LineShape20.Y1 = 393 + Head_Shift

                ' As on the port side, 18 shares its bottom Y of 490 with 19 and its top Y of 276
                ' with 17.
                Case 18

                    RectangleShape9.Visible = True
                    RectangleShape10.Visible = True

                    RectangleShape5.Location = New Point(338, 276 + Head_Shift)
                    LineShape17.Y1 = 286 + Head_Shift
                    LineShape25.Y2 = 276 + Head_Shift
                    LineShape19.Y1 = 286 + Head_Shift
                    LineShape19.Y2 = 383 + Head_Shift

                    RectangleShape7.Location = New Point(338, 490 + Head_Shift)
                    LineShape18.Y2 = 490 + Head_Shift
                    LineShape34.Y1 = 501 + Head_Shift
                    LineShape20.Y2 = 490 + Head_Shift
                    LineShape20.Y1 = 393 + Head_Shift

                Case 17

                    RectangleShape9.Visible = True
                    RectangleShape10.Visible = False

                    RectangleShape5.Location = New Point(338, 276 + Head_Shift)
                    LineShape17.Y1 = 286 + Head_Shift
                    LineShape25.Y2 = 276 + Head_Shift
                    LineShape19.Y1 = 286 + Head_Shift
                    LineShape19.Y2 = 383 + Head_Shift

                    RectangleShape7.Location = New Point(338, 480 + Head_Shift)
                    LineShape18.Y2 = 480 + Head_Shift
                    LineShape34.Y1 = 491 + Head_Shift
                    LineShape20.Y2 = 480 + Head_Shift
                    LineShape20.Y1 = 393 + Head_Shift

                ' Hides both RectangleShape9 and RectangleShape10, as every case from 16 down
                ' does.
                Case 16

                    RectangleShape9.Visible = False
                    RectangleShape10.Visible = False

                    RectangleShape5.Location = New Point(338, 286 + Head_Shift)
                    LineShape17.Y1 = 296 + Head_Shift
                    LineShape25.Y2 = 286 + Head_Shift
                    LineShape19.Y1 = 296 + Head_Shift
                    LineShape19.Y2 = 383 + Head_Shift

                    RectangleShape7.Location = New Point(338, 480 + Head_Shift)
                    LineShape18.Y2 = 480 + Head_Shift
                    LineShape34.Y1 = 491 + Head_Shift
                    LineShape20.Y2 = 480 + Head_Shift
                    LineShape20.Y1 = 393 + Head_Shift

                Case 15

                    RectangleShape9.Visible = False
                    RectangleShape10.Visible = False

                    RectangleShape5.Location = New Point(338, 286 + Head_Shift)
                    LineShape17.Y1 = 296 + Head_Shift
                    LineShape25.Y2 = 286 + Head_Shift
                    LineShape19.Y1 = 296 + Head_Shift
                    LineShape19.Y2 = 383 + Head_Shift

                    RectangleShape7.Location = New Point(338, 470 + Head_Shift)
                    LineShape18.Y2 = 470 + Head_Shift
                    LineShape34.Y1 = 481 + Head_Shift
                    LineShape20.Y2 = 470 + Head_Shift
                    LineShape20.Y1 = 393 + Head_Shift

                Case 14

                    RectangleShape9.Visible = False
                    RectangleShape10.Visible = False

                    RectangleShape5.Location = New Point(338, 296 + Head_Shift)
                    LineShape17.Y1 = 306 + Head_Shift
                    LineShape25.Y2 = 296 + Head_Shift
                    LineShape19.Y1 = 306 + Head_Shift
                    LineShape19.Y2 = 383 + Head_Shift

                    RectangleShape7.Location = New Point(338, 470 + Head_Shift)
                    LineShape18.Y2 = 470 + Head_Shift
                    LineShape34.Y1 = 481 + Head_Shift
                    LineShape20.Y2 = 470 + Head_Shift
                    LineShape20.Y1 = 393 + Head_Shift

                ' 13 pairs the top Y of 14 (296) with the bottom Y of 12 (460), which gives a
                ' spread of 164 pixels.
                Case 13

                    RectangleShape9.Visible = False
                    RectangleShape10.Visible = False

                    RectangleShape5.Location = New Point(338, 296 + Head_Shift)
                    LineShape17.Y1 = 306 + Head_Shift
                    LineShape25.Y2 = 296 + Head_Shift
                    LineShape19.Y1 = 306 + Head_Shift
                    LineShape19.Y2 = 383 + Head_Shift

                    RectangleShape7.Location = New Point(338, 460 + Head_Shift)
                    LineShape18.Y2 = 460 + Head_Shift
                    LineShape34.Y1 = 471 + Head_Shift
                    LineShape20.Y2 = 460 + Head_Shift
                    LineShape20.Y1 = 393 + Head_Shift

                Case 12

                    RectangleShape9.Visible = False
                    RectangleShape10.Visible = False

                    RectangleShape5.Location = New Point(338, 306 + Head_Shift)
                    LineShape17.Y1 = 316 + Head_Shift
                    LineShape25.Y2 = 306 + Head_Shift
                    LineShape19.Y1 = 316 + Head_Shift
                    LineShape19.Y2 = 383 + Head_Shift

                    RectangleShape7.Location = New Point(338, 460 + Head_Shift)
                    LineShape18.Y2 = 460 + Head_Shift
                    LineShape34.Y1 = 471 + Head_Shift
                    LineShape20.Y2 = 460 + Head_Shift
                    LineShape20.Y1 = 393 + Head_Shift

                ' 11 and the catch-all share the bottom Y of 450, but their top Y values differ by
                ' 10: 306 against 316.
                Case 11

                    RectangleShape9.Visible = False
                    RectangleShape10.Visible = False

                    RectangleShape5.Location = New Point(338, 306 + Head_Shift)
                    LineShape17.Y1 = 316 + Head_Shift
                    LineShape25.Y2 = 306 + Head_Shift
                    LineShape19.Y1 = 316 + Head_Shift
                    LineShape19.Y2 = 383 + Head_Shift

                    RectangleShape7.Location = New Point(338, 450 + Head_Shift)
                    LineShape18.Y2 = 450 + Head_Shift
                    LineShape34.Y1 = 461 + Head_Shift
                    LineShape20.Y2 = 450 + Head_Shift
                    LineShape20.Y1 = 393 + Head_Shift

                ' As in the port block, any value above -1 not matched earlier lands here, and -1
                ' or below leaves the starboard shapes as they were. With Head_Shift = 10 this
                ' puts RectangleShape5 at 326 and RectangleShape7 at 460.
                Case Is > -1

                    RectangleShape9.Visible = False
                    RectangleShape10.Visible = False

                    RectangleShape5.Location = New Point(338, 316 + Head_Shift)
                    LineShape17.Y1 = 326 + Head_Shift
                    LineShape25.Y2 = 316 + Head_Shift
                    LineShape19.Y1 = 326 + Head_Shift
                    LineShape19.Y2 = 383 + Head_Shift

                    RectangleShape7.Location = New Point(338, 450 + Head_Shift)
                    LineShape18.Y2 = 450 + Head_Shift
                    LineShape34.Y1 = 461 + Head_Shift
                    LineShape20.Y2 = 450 + Head_Shift
                    ' With Head_Shift = 10, LineShape20 spans 403 to 460 here, 57 pixels. That
                    ' ties with 11 for the shortest bottom span of any case.
                    LineShape20.Y1 = 393 + Head_Shift


            End Select

        End If

    End Sub


End Class
