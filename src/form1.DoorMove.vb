' Moves a group of rectangle and line shapes on the form up or down. Three inputs drive the move:
' FeatherValue sets the size of the shift, Obstr_SB or Obstr_PS sets its direction, and
' Streamer_No picks a row of base coordinates. Barovane_Move first computes Head_Shift, then runs
' one Select Case table for each checked radio button. Each row places RectangleShape5 and
' RectangleShape7 at X 338, sets the line ends that meet them, and sets whether RectangleShape9
' and RectangleShape10 are visible. Every coordinate is built fresh from a fixed base plus or
' minus Head_Shift, so calling again with the same inputs leaves the shapes where they are.
Partial Public Class form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Public field that holds the pixel offset from the last call. It is overwritten at the start
    ''' of every Barovane_Move run, so before the first call it holds the Double default of 0.
    ''' </summary>
    Public Head_Shift As Double

    ''' <summary>
    ''' RectangleShape5 is the upper rectangle placed by Barovane_Move and RectangleShape7 the lower
    ''' one. Upper means smaller Y: its base is 266 to 316, against 450 to 500.
    ''' </summary>
    Friend WithEvents RectangleShape5 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape7 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    ''' <summary>
    ''' Its Value picks the table row. Counts 11 to 20 have their own rows. Any other value above -1
    ''' falls to the last row. A value of -1 or less matches no row and leaves every shape as it
    ''' was.
    ''' </summary>
    Friend WithEvents Streamer_No As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' LineShape18 and LineShape20 end at RectangleShape7's top Y. LineShape17 and LineShape19
    ''' start 10 px below RectangleShape5's top. LineShape19 ends at 383 and LineShape20 starts at
    ''' 393, and only Head_Shift moves those two ends. Only the named Y ends are set; every other
    ''' end keeps its earlier value.
    ''' </summary>
    Friend WithEvents LineShape18 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape17 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape19 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape20 As Microsoft.VisualBasic.PowerPacks.LineShape
    ''' <summary>
    ''' Barovane_Move tests Obstr_SB and Obstr_PS separately, not as If/Else. With neither checked
    ''' nothing moves. If both were checked, the port table would run second and its positions would
    ''' remain.
    ''' </summary>
    Friend WithEvents Obstr_SB As System.Windows.Forms.RadioButton
    Friend WithEvents Obstr_PS As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' LineShape25 ends at RectangleShape5's top Y, and LineShape34 starts 11 px below
    ''' RectangleShape7's top Y.
    ''' </summary>
    Friend WithEvents LineShape25 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape34 As Microsoft.VisualBasic.PowerPacks.LineShape


    ''' <summary>
    ''' Sets absolute positions instead of adding to the current ones, so it can be called after any
    ''' input changes. Every row writes the same twelve properties, so no shape keeps a value left
    ''' over from an earlier row.
    ''' </summary>
    Public Sub Barovane_Move()

        ' For example, FeatherValue 10 gives Head_Shift = 4, so shapes move 4 px. FeatherValue 3
        ' gives Head_Shift = 1.2. The Double result is converted to Integer when assigned to a Point
        ' or a Y property, so 266 - 1.2 lands on 265.
        Head_Shift = FeatherValue.Value * 0.4

        ' The starboard branch subtracts Head_Shift, moving shapes up to smaller Y. The port branch
        ' below is the same table with +Head_Shift. Any base number changed here must be changed
        ' there too.
        If Obstr_SB.Checked = True Then

            ' The cases are tested in order and the first match wins. The closing Is > -1
            ' therefore only sees values not matched above, such as 10, 0 or 21. A fractional
            ' Value such as 19.5 also ends there because it equals no listed count.
            Select Case Streamer_No.Value
                ' The rows follow a pattern. RectangleShape5's base grows by 10 every two counts:
                ' 266 for 20 and 19, 276 for 18 and 17, up to 316 for the catch-all.
                ' RectangleShape7's base shrinks by 10 every two counts, offset by one: 500 for
                ' 20, 490 for 19 and 18, down to 450 for 11 and the catch-all. The gap between the
                ' rectangles narrows as the count falls.
                Case 20
                    RectangleShape9.Visible = True
                    RectangleShape10.Visible = True
                    ' With count 20 and Head_Shift 4, the rectangle goes to (338, 262), and
                    ' LineShape17 and LineShape19 start at 272, keeping their 10 px offset below
                    ' its top.
                    RectangleShape5.Location = New Point(338, 266 - Head_Shift)
                    LineShape17.Y1 = 276 - Head_Shift
                    LineShape25.Y2 = 266 - Head_Shift
                    LineShape19.Y1 = 276 - Head_Shift
                    ' The fixed 383 end also gets the shift, so the whole group moves as one piece
                    ' instead of stretching.
                    LineShape19.Y2 = 383 - Head_Shift
                    ' With Head_Shift 4 this gives RectangleShape7 a Y of 496, and LineShape34.Y1
                    ' becomes 507, 11 px below it.
                    RectangleShape7.Location = New Point(338, 500 - Head_Shift)
                    LineShape18.Y2 = 500 - Head_Shift
                    LineShape34.Y1 = 511 - Head_Shift
                    LineShape20.Y2 = 500 - Head_Shift
                    LineShape20.Y1 = 393 - Head_Shift
                ' Case 19 differs from case 20 only in RectangleShape7's base, 490 instead of 500.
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
                ' Case 18 keeps RectangleShape7 at 490 like case 19, but moves RectangleShape5's
                ' base down to 276.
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
                ' Case 17 is the first row that hides RectangleShape10. RectangleShape9 stays
                ' visible until the count drops to 16.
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
                ' From 16 down, RectangleShape9 and RectangleShape10 are both hidden.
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
                ' Case 15 keeps the 286 upper base of case 16 and brings the lower base to 470.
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
                ' Case 14 moves the upper base to 296 and keeps the lower base at 470.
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
                ' Case 13 keeps the 296 upper base and lowers RectangleShape7's base to 460.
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
                ' Case 12 gives a 306 upper base with the 460 lower base: a 154 px gap before the
                ' shift.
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
                ' Case 11 pairs the 306 upper base with the 450 lower base, the same lower base
                ' the catch-all uses.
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
                ' This catch-all row includes 0 and every count from 1 to 10. It uses the closest
                ' pair in the table, 316 and 450, with both optional rectangles hidden.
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

        ' This check stands on its own, so it runs after the starboard table whenever Obstr_PS is
        ' checked.
        If Obstr_PS.Checked = True Then

            ' This is the same count table as the starboard branch, with +Head_Shift moving shapes
            ' down.
            Select Case Streamer_No.Value
                ' With count 20 and Head_Shift 4, RectangleShape5 goes to (338, 270) and
                ' RectangleShape7 to (338, 504). The distance between them stays at 234 because
                ' both get the same offset.
                Case 20
                    RectangleShape9.Visible = True
                    RectangleShape10.Visible = True
                    RectangleShape5.Location = New Point(338, 266 + Head_Shift)
                    LineShape17.Y1 = 276 + Head_Shift
                    LineShape25.Y2 = 266 + Head_Shift
                    LineShape19.Y1 = 276 + Head_Shift
                    ' Adding the shift to the fixed 383 and 393 ends keeps all lines the same
                    ' length as in the unshifted layout.
                    LineShape19.Y2 = 383 + Head_Shift
                    RectangleShape7.Location = New Point(338, 500 + Head_Shift)
                    LineShape18.Y2 = 500 + Head_Shift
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
                    ' A change to a base here, such as this 490, needs the same change in the
                    ' starboard case 19.
                    RectangleShape7.Location = New Point(338, 490 + Head_Shift)
                    LineShape18.Y2 = 490 + Head_Shift
                    LineShape34.Y1 = 501 + Head_Shift
                    LineShape20.Y2 = 490 + Head_Shift
                    LineShape20.Y1 = 393 + Head_Shift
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
                ' FeatherValue 3 gives RectangleShape5 a Y of 277.2 here, which becomes 277 when
                ' converted to Integer.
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
                ' With count 16 and Head_Shift 4, RectangleShape5 goes to Y 290, LineShape17 and
                ' LineShape19 start at 300, RectangleShape7 goes to 484, and LineShape34 starts at
                ' 495.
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
                ' Both optional rectangles stay hidden in this row, just as in the starboard case
                ' 14.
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
                ' The starboard case 12 uses the same bases, 306 and 460. Only the sign of
                ' Head_Shift differs.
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
                ' Case 11 is the last listed count. Anything not matched so far reaches the
                ' catch-all below.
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
                ' A count of -1 or less matches no row here either. The port branch then leaves
                ' every shape and both visibility flags as they were.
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
                    LineShape20.Y1 = 393 + Head_Shift

            End Select

        End If

    End Sub

End Class
