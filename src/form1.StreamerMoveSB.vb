' Tilts a stack of 21 drawn rows on the form according to the current FeatherValue setting. Each
' row is a line with a round marker and a label at its right end and a marker at its left end. A
' second line joins the left end. Streamer_Move_SB takes two offsets from FeatherValue: a larger
' one for right-hand items and a smaller one for left-hand items. It subtracts them from fixed
' base heights, so every call sets absolute positions and the result depends only on the current
' value, not on earlier calls. The WithEvents shape fields declared here are among the shapes it
' moves.
Partial Class form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This field is public and keeps its value after Streamer_Move_SB returns, so it holds the
    ''' right-end offset from the latest call. It is 0 until that method first runs, since a Double
    ''' field starts at zero.
    ''' </summary>
    Public Tail_Shift As Double

    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape4 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape3 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape5 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape6 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape7 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape12 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape11 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape10 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape9 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape8 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents OvalShape1 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape10 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape9 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape8 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape7 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape6 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape5 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape4 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape3 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape2 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape12 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape11 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents LineShape16 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape15 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape14 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape13 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents OvalShape16 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape15 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape14 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape13 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents LineShape46 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape45 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape44 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape43 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape48 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Lineshape47 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape55 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape54 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape53 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape52 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape51 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape50 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape49 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape58 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape57 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape56 As Microsoft.VisualBasic.PowerPacks.LineShape

    ''' <summary>
    ''' No loop is used. Each of the 21 rows is written out with its own base height and sets six
    ''' values: both ends of its main line, one end of a second line, two markers and a label.
    ''' Adding a row means copying that group with a new base.
    ''' </summary>
    Sub Streamer_Move_SB()
        ' Both offsets come from one reading of Value, so every row uses the same setting. With
        ' FeatherValue 10, Tail_Shift is 32.5 and Head_Shift is 4. A row based at 293 then ends at
        ' 260.5 on the right and 289 on the left. The right end rises about eight times faster than
        ' the left, which tilts every line. A negative value would move everything down instead.
        Tail_Shift = FeatherValue.Value * 3.25
        Head_Shift = FeatherValue.Value * 0.4

        ' The Double result is stored in an integer coordinate, so Visual Basic rounds it and
        ' sends halves to the even neighbour. With Tail_Shift 32.5 the right end lands on 260, and
        ' the marker below goes from 257.5 to 258.
        LineShape83.Y2 = 293 - Tail_Shift
        ' The right marker's top-left sits 3 pixels above the line end and the label 6 above. Both
        ' subtract Tail_Shift, so they travel with the right end.
        OvalShape37.Location = New Point(1060, 290 - Tail_Shift)
        Label31.Location = New Point(1075, 287 - Tail_Shift)
        ' The left end uses the smaller offset Head_Shift. With FeatherValue 0 both ends return to
        ' 293 and the line is level.
        LineShape83.Y1 = 293 - Head_Shift

        ' Only Y1 of this second line moves, to the same height as the main line's left end, so
        ' the two lines meet there. The second line's other end keeps whatever position it already
        ' had.
        LineShape87.Y1 = 293 - Head_Shift

        ' The left marker at x 348 follows Head_Shift, not Tail_Shift, so it stays on the left end.
        OvalShape41.Location = New Point(348, 290 - Head_Shift)

        ' This row repeats the same six steps with a base 10 pixels lower. Its marker and label
        ' keep the 3 and 6 pixel offsets above that base, so the whole row shifts as one unit.
        LineShape84.Y2 = 303 - Tail_Shift
        OvalShape38.Location = New Point(1060, 300 - Tail_Shift)
        Label32.Location = New Point(1075, 297 - Tail_Shift)
        LineShape84.Y1 = 303 - Head_Shift

        LineShape88.Y1 = 303 - Head_Shift

        OvalShape42.Location = New Point(348, 300 - Head_Shift)

        ' From this row on, the row shapes use different name numbers, but the pairing stays the
        ' same: the main line, right marker and label use Tail_Shift, and the second line and left
        ' marker use Head_Shift.
        LineShape1.Y2 = 313 - Tail_Shift
        OvalShape1.Location = New Point(1060, 310 - Tail_Shift)
        Label33.Location = New Point(1075, 307 - Tail_Shift)
        LineShape1.Y1 = 313 - Head_Shift

        LineShape43.Y1 = 313 - Head_Shift

        OvalShape21.Location = New Point(348, 310 - Head_Shift)

        LineShape2.Y2 = 323 - Tail_Shift
        OvalShape2.Location = New Point(1060, 320 - Tail_Shift)
        Label34.Location = New Point(1075, 317 - Tail_Shift)
        LineShape2.Y1 = 323 - Head_Shift

        LineShape44.Y1 = 323 - Head_Shift
        OvalShape22.Location = New Point(348, 320 - Head_Shift)

        LineShape3.Y2 = 333 - Tail_Shift
        OvalShape3.Location = New Point(1060, 330 - Tail_Shift)
        Label35.Location = New Point(1075, 327 - Tail_Shift)
        LineShape3.Y1 = 333 - Head_Shift

        LineShape45.Y1 = 333 - Head_Shift

        OvalShape23.Location = New Point(348, 330 - Head_Shift)

        LineShape4.Y2 = 343 - Tail_Shift
        OvalShape4.Location = New Point(1060, 340 - Tail_Shift)
        Label36.Location = New Point(1075, 337 - Tail_Shift)
        LineShape4.Y1 = 343 - Head_Shift

        LineShape46.Y1 = 343 - Head_Shift

        OvalShape24.Location = New Point(348, 340 - Head_Shift)

        LineShape5.Y2 = 353 - Tail_Shift
        OvalShape5.Location = New Point(1060, 350 - Tail_Shift)
        Label37.Location = New Point(1075, 347 - Tail_Shift)
        LineShape5.Y1 = 353 - Head_Shift

        Lineshape47.Y1 = 353 - Head_Shift

        OvalShape25.Location = New Point(348, 350 - Head_Shift)

        LineShape6.Y2 = 363 - Tail_Shift
        OvalShape6.Location = New Point(1060, 360 - Tail_Shift)
        Label38.Location = New Point(1075, 357 - Tail_Shift)
        LineShape6.Y1 = 363 - Head_Shift

        LineShape48.Y1 = 363 - Head_Shift

        OvalShape26.Location = New Point(348, 360 - Head_Shift)

        LineShape7.Y2 = 373 - Tail_Shift
        OvalShape7.Location = New Point(1060, 370 - Tail_Shift)
        Label39.Location = New Point(1075, 367 - Tail_Shift)
        LineShape7.Y1 = 373 - Head_Shift

        LineShape49.Y1 = 373 - Head_Shift

        OvalShape27.Location = New Point(348, 370 - Head_Shift)

        ' From this row the bases are no longer 10 apart: they run 373, 384, 389, 394, 403, then
        ' step by 10 again to 483. The label here sits 7 above the base instead of 6.
        LineShape8.Y2 = 384 - Tail_Shift
        OvalShape8.Location = New Point(1060, 381 - Tail_Shift)
        Label40.Location = New Point(1075, 377 - Tail_Shift)
        LineShape8.Y1 = 384 - Head_Shift

        LineShape50.Y1 = 384 - Head_Shift

        OvalShape28.Location = New Point(348, 381 - Head_Shift)

        ' This row sits only 5 pixels below the previous one. With FeatherValue 10 its right end
        ' goes to 389 - 32.5 = 356.5, stored as 356, and its left end to 389 - 4 = 385.
        LineShape98.Y2 = 389 - Tail_Shift
        OvalShape20.Location = New Point(1060, 386 - Tail_Shift)
        Label61.Location = New Point(1075, 383 - Tail_Shift)
        LineShape98.Y1 = 389 - Head_Shift

        LineShape99.Y1 = 389 - Head_Shift

        ' The left marker here is placed 2 above the base (387), while the right marker (386) is 3
        ' above. With FeatherValue 0 the two markers therefore differ by one pixel in height.
        OvalShape48.Location = New Point(348, 387 - Head_Shift)

        ' In this row and the next, both markers sit 2 above the base and the label 7 above it.
        LineShape9.Y2 = 394 - Tail_Shift
        OvalShape9.Location = New Point(1060, 392 - Tail_Shift)
        Label41.Location = New Point(1075, 387 - Tail_Shift)
        LineShape9.Y1 = 394 - Head_Shift

        LineShape51.Y1 = 394 - Head_Shift

        OvalShape29.Location = New Point(348, 392 - Head_Shift)

        LineShape10.Y2 = 403 - Tail_Shift
        OvalShape10.Location = New Point(1060, 401 - Tail_Shift)
        Label42.Location = New Point(1075, 397 - Tail_Shift)
        LineShape10.Y1 = 403 - Head_Shift

        LineShape52.Y1 = 403 - Head_Shift

        OvalShape30.Location = New Point(348, 401 - Head_Shift)

        ' From here to the end the spacing is back to 10 pixels, and the markers and label return
        ' to the 3 and 6 pixel offsets.
        LineShape11.Y2 = 413 - Tail_Shift
        OvalShape11.Location = New Point(1060, 410 - Tail_Shift)
        Label43.Location = New Point(1075, 407 - Tail_Shift)
        LineShape11.Y1 = 413 - Head_Shift

        LineShape53.Y1 = 413 - Head_Shift

        OvalShape31.Location = New Point(348, 410 - Head_Shift)

        LineShape12.Y2 = 423 - Tail_Shift
        OvalShape12.Location = New Point(1060, 420 - Tail_Shift)
        Label44.Location = New Point(1075, 417 - Tail_Shift)
        LineShape12.Y1 = 423 - Head_Shift

        LineShape54.Y1 = 423 - Head_Shift

        OvalShape32.Location = New Point(348, 420 - Head_Shift)

        LineShape13.Y2 = 433 - Tail_Shift
        OvalShape13.Location = New Point(1060, 430 - Tail_Shift)
        Label45.Location = New Point(1075, 427 - Tail_Shift)
        LineShape13.Y1 = 433 - Head_Shift

        LineShape55.Y1 = 433 - Head_Shift

        OvalShape33.Location = New Point(348, 430 - Head_Shift)

        LineShape14.Y2 = 443 - Tail_Shift
        OvalShape14.Location = New Point(1060, 440 - Tail_Shift)
        Label46.Location = New Point(1075, 437 - Tail_Shift)
        LineShape14.Y1 = 443 - Head_Shift

        LineShape56.Y1 = 443 - Head_Shift

        OvalShape34.Location = New Point(348, 440 - Head_Shift)

        LineShape15.Y2 = 453 - Tail_Shift
        OvalShape15.Location = New Point(1060, 450 - Tail_Shift)
        Label47.Location = New Point(1075, 447 - Tail_Shift)
        LineShape15.Y1 = 453 - Head_Shift

        LineShape57.Y1 = 453 - Head_Shift

        OvalShape35.Location = New Point(348, 450 - Head_Shift)

        LineShape16.Y2 = 463 - Tail_Shift
        OvalShape16.Location = New Point(1060, 460 - Tail_Shift)
        Label48.Location = New Point(1075, 457 - Tail_Shift)
        LineShape16.Y1 = 463 - Head_Shift

        LineShape58.Y1 = 463 - Head_Shift

        OvalShape36.Location = New Point(348, 460 - Head_Shift)

        ' The last two rows use another range of shape and label names, but they follow the same
        ' six-step pattern and continue the 10 pixel spacing.
        LineShape85.Y2 = 473 - Tail_Shift
        OvalShape39.Location = New Point(1060, 470 - Tail_Shift)
        Label49.Location = New Point(1075, 467 - Tail_Shift)
        LineShape85.Y1 = 473 - Head_Shift

        LineShape89.Y1 = 473 - Head_Shift

        OvalShape43.Location = New Point(348, 470 - Head_Shift)

        LineShape86.Y2 = 483 - Tail_Shift
        ' No limit is applied to the offsets. With FeatherValue 100, Tail_Shift is 325, so this
        ' right marker goes to 480 - 325 = 155 while the left marker below it goes to 480 - 40 =
        ' 440. A larger value would push right-hand items to a negative y, above the drawing area.
        OvalShape40.Location = New Point(1060, 480 - Tail_Shift)
        Label50.Location = New Point(1075, 477 - Tail_Shift)
        LineShape86.Y1 = 483 - Head_Shift

        LineShape90.Y1 = 483 - Head_Shift

        ' This is the last position set. Nothing else happens after the rows are moved, so any
        ' redrawing relies on the shapes and labels reacting to their new coordinates.
        OvalShape44.Location = New Point(348, 480 - Head_Shift)
    End Sub
End Class
