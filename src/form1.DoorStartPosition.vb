' Places shapes on the form according to the value of Streamer_No: it moves two rectangles and the
' ends of the lines attached to them, and shows or hides two more rectangles. Each branch sets
' absolute pixel coordinates, so the layout depends on the current value rather than on earlier
' calls, except for the two line ends set only in the last branch. Lowering the count by one moves
' one of the two rectangles 10 pixels toward the other, alternating between them, so the gap
' between RectangleShape5 and RectangleShape7 shrinks by 10 per step.
Option Strict Off
Partial Public Class form1
    Inherits System.Windows.Forms.Form

    Public Sub Barovane_Start_Position()
        ' Head_Shift is set to 0 before the Select, so every "- Head_Shift" below subtracts nothing
        ' and each shape lands on its literal coordinate.
        Head_Shift = 0
        ' Cases are tested top to bottom. Values 20 down to 11 get their own layout, any other
        ' value above -1 (such as 0 to 10, or above 20) falls to the last branch, and -1 or below
        ' matches nothing and leaves every shape where it was.
        Select Case Streamer_No.Value
            ' RectangleShape9 is shown for 17 to 20 and RectangleShape10 for 18 to 20, and every
            ' other branch hides them.
            Case 20
                RectangleShape9.Visible = True
                RectangleShape10.Visible = True

                ' Close Pass
                RectangleShape5.Location = New System.Drawing.Point(338, 266 - Head_Shift)    ' (1cm = 12.12 to step b) 
                ' Fixed offsets keep the lines joined to RectangleShape5: LineShape17.Y1 and
                ' LineShape19.Y1 sit 10 below its top and LineShape25.Y2 sits on it, so any change
                ' to the rectangle's Y must move these by the same amount.
                LineShape17.Y1 = 276 - Head_Shift
                LineShape25.Y2 = 266 - Head_Shift
                LineShape19.Y1 = 276 - Head_Shift
                RectangleShape7.Location = New System.Drawing.Point(338, 500 - Head_Shift)    ' (1cm = 12.12 to step b)
                ' On the lower side, LineShape18.Y2 and LineShape20.Y2 equal RectangleShape7's Y
                ' and LineShape34.Y1 is 11 below it, here 500 and 511.
                LineShape18.Y2 = 500 - Head_Shift
                LineShape34.Y1 = 511 - Head_Shift
                LineShape20.Y2 = 500 - Head_Shift

            ' From 20 to 19 only RectangleShape7 moves, up 10 to 490, while RectangleShape5 stays
            ' at 266, so the gap between the two tops falls from 234 to 224.
            Case 19
                RectangleShape9.Visible = True
                RectangleShape10.Visible = True

                ' Close Pass
                RectangleShape5.Location = New System.Drawing.Point(338, 266 - Head_Shift)    ' (1cm = 12.12 to step b) 
                LineShape17.Y1 = 276 - Head_Shift
                LineShape25.Y2 = 266 - Head_Shift
                LineShape19.Y1 = 276 - Head_Shift
                RectangleShape7.Location = New System.Drawing.Point(338, 490 - Head_Shift)    ' (1cm = 12.12 to step b)
                LineShape18.Y2 = 490 - Head_Shift
                LineShape34.Y1 = 501 - Head_Shift
                LineShape20.Y2 = 490 - Head_Shift

            ' At 18 it is RectangleShape5's turn, moving down 10 to 276 while RectangleShape7
            ' keeps 490, which gives a gap of 214.
            Case 18
                RectangleShape9.Visible = True
                RectangleShape10.Visible = True

                'Close Pass
                RectangleShape5.Location = New System.Drawing.Point(338, 276 - Head_Shift)    ' (1cm = 12.12 to step b) 
                LineShape17.Y1 = 286 - Head_Shift
                LineShape25.Y2 = 276 - Head_Shift
                LineShape19.Y1 = 286 - Head_Shift
                RectangleShape7.Location = New System.Drawing.Point(338, 490 - Head_Shift)    ' (1cm = 12.12 to step b)
                LineShape18.Y2 = 490 - Head_Shift
                LineShape34.Y1 = 501 - Head_Shift
                LineShape20.Y2 = 490 - Head_Shift

            ' 17 is the only count where the two extra rectangles differ: RectangleShape9 stays
            ' visible and RectangleShape10 is hidden.
            Case 17
                RectangleShape9.Visible = True
                RectangleShape10.Visible = False

                'Close Pass
                RectangleShape5.Location = New System.Drawing.Point(338, 276 - Head_Shift)    ' (1cm = 12.12 to step b) 
                LineShape17.Y1 = 286 - Head_Shift
                LineShape25.Y2 = 276 - Head_Shift
                LineShape19.Y1 = 286 - Head_Shift
                RectangleShape7.Location = New System.Drawing.Point(338, 480 - Head_Shift)    ' (1cm = 12.12 to step b)
                LineShape18.Y2 = 480 - Head_Shift
                LineShape34.Y1 = 491 - Head_Shift
                LineShape20.Y2 = 480 - Head_Shift

            ' From 16 down both extra rectangles are hidden and the alternating steps continue,
            ' with RectangleShape5 at 286 and RectangleShape7 at 480, a gap of 194.
            Case 16
                RectangleShape9.Visible = False
                RectangleShape10.Visible = False

                ' Close Pass
                RectangleShape5.Location = New System.Drawing.Point(338, 286 - Head_Shift)    ' (1cm = 12.12 to step b) 
                LineShape17.Y1 = 296 - Head_Shift
                LineShape25.Y2 = 286 - Head_Shift
                LineShape19.Y1 = 296 - Head_Shift
                RectangleShape7.Location = New System.Drawing.Point(338, 480 - Head_Shift)    ' (1cm = 12.12 to step b)
                LineShape18.Y2 = 480 - Head_Shift
                LineShape34.Y1 = 491 - Head_Shift
                LineShape20.Y2 = 480 - Head_Shift

            Case 15
                RectangleShape9.Visible = False
                RectangleShape10.Visible = False

                ' Close Pass
                RectangleShape5.Location = New System.Drawing.Point(338, 286 - Head_Shift)    ' (1cm = 12.12 to step b) 
                LineShape17.Y1 = 296 - Head_Shift
                LineShape25.Y2 = 286 - Head_Shift
                LineShape19.Y1 = 296 - Head_Shift
                RectangleShape7.Location = New System.Drawing.Point(338, 470 - Head_Shift)    ' (1cm = 12.12 to step b)
                LineShape18.Y2 = 470 - Head_Shift
                LineShape34.Y1 = 481 - Head_Shift
                LineShape20.Y2 = 470 - Head_Shift

            Case 14
                RectangleShape9.Visible = False
                RectangleShape10.Visible = False

                ' Close Pass
                RectangleShape5.Location = New System.Drawing.Point(338, 296 - Head_Shift)    ' (1cm = 12.12 to step b) 
                LineShape17.Y1 = 306 - Head_Shift
                LineShape25.Y2 = 296 - Head_Shift
                LineShape19.Y1 = 306 - Head_Shift
                RectangleShape7.Location = New System.Drawing.Point(338, 470 - Head_Shift)    ' (1cm = 12.12 to step b)
                LineShape18.Y2 = 470 - Head_Shift
                LineShape34.Y1 = 481 - Head_Shift
                LineShape20.Y2 = 470 - Head_Shift

            Case 13
                RectangleShape9.Visible = False
                RectangleShape10.Visible = False

                ' Close Pass
                RectangleShape5.Location = New System.Drawing.Point(338, 296 - Head_Shift)    ' (1cm = 12.12 to step b) 
                LineShape17.Y1 = 306 - Head_Shift
                LineShape25.Y2 = 296 - Head_Shift
                LineShape19.Y1 = 306 - Head_Shift
                RectangleShape7.Location = New System.Drawing.Point(338, 460 - Head_Shift)    ' (1cm = 12.12 to step b)
                LineShape18.Y2 = 460 - Head_Shift
                LineShape34.Y1 = 471 - Head_Shift
                LineShape20.Y2 = 460 - Head_Shift

            Case 12
                RectangleShape9.Visible = False
                RectangleShape10.Visible = False

                ' Close Pass
                RectangleShape5.Location = New System.Drawing.Point(338, 306 - Head_Shift)    ' (1cm = 12.12 to step b) 
                LineShape17.Y1 = 316 - Head_Shift
                LineShape25.Y2 = 306 - Head_Shift
                LineShape19.Y1 = 316 - Head_Shift
                RectangleShape7.Location = New System.Drawing.Point(338, 460 - Head_Shift)    ' (1cm = 12.12 to step b)
                LineShape18.Y2 = 460 - Head_Shift
                LineShape34.Y1 = 471 - Head_Shift
                LineShape20.Y2 = 460 - Head_Shift

            ' At 11 the gap is 450 − 306 = 144.
            Case 11
                RectangleShape9.Visible = False
                RectangleShape10.Visible = False

                ' Close Pass
                RectangleShape5.Location = New System.Drawing.Point(338, 306 - Head_Shift)    ' (1cm = 12.12 to step b) 
                LineShape17.Y1 = 316 - Head_Shift
                LineShape25.Y2 = 306 - Head_Shift
                LineShape19.Y1 = 316 - Head_Shift
                RectangleShape7.Location = New System.Drawing.Point(338, 450 - Head_Shift)    ' (1cm = 12.12 to step b)
                LineShape18.Y2 = 450 - Head_Shift
                LineShape34.Y1 = 461 - Head_Shift
                LineShape20.Y2 = 450 - Head_Shift

            ' The fallback puts RectangleShape5 at 316 and RectangleShape7 at 450, a gap of 134,
            ' for every value it catches, so all counts below 11 draw the same.
            Case Is > -1
                RectangleShape9.Visible = False
                RectangleShape10.Visible = False

                ' Close Pass
                RectangleShape5.Location = New System.Drawing.Point(338, 316 - Head_Shift)    ' (1cm = 12.12 to step b) 
                LineShape17.Y1 = 326 - Head_Shift
                LineShape25.Y2 = 316 - Head_Shift
                LineShape19.Y1 = 326 - Head_Shift
                ' Only this branch sets LineShape19.Y2 and LineShape20.Y1, and the numbered cases
                ' leave those ends untouched, so once this branch has run they keep 383 and 393
                ' when the count is later set to 11 to 20.
                LineShape19.Y2 = 383 - Head_Shift
                RectangleShape7.Location = New System.Drawing.Point(338, 450 - Head_Shift)    ' (1cm = 12.12 to step b)
                LineShape18.Y2 = 450 - Head_Shift
                LineShape34.Y1 = 461 - Head_Shift
                LineShape20.Y2 = 450 - Head_Shift
                ' With Y1 at 393 and Y2 at 450, LineShape20 spans 57 pixels, the same length as
                ' LineShape19 from 326 to 383.
                LineShape20.Y1 = 393 - Head_Shift  'Thicker Tank Top
        End Select
    End Sub
End Class
