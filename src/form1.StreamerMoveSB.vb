Partial Class form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Right-end offset from the most recent call: 3.25 pixels per unit of FeatherValue.
    ''' </summary>
    Public n As Double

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
    ''' Places all twenty-one rows for the current FeatherValue. Every base Y is a constant, so the
    ''' result depends only on the current setting, never on earlier calls. Calling it twice with
    ''' the same value changes nothing.
    ''' </summary>
    Sub Streamer_Move_SB()
        ' Both offsets come from one reading of Value, so every row uses the same setting. With
        ' FeatherValue 10, n is 32.5 and i is 4. A row based at 293 then ends at 260.5 on the
        ' right and 289 on the left. The right end rises about eight times faster than the left,
        ' which tilts every line. A negative value would move everything down instead.
        n = FeatherValue.Value * 3.25
        i = FeatherValue.Value * 0.4

        ' Line ends and Point coordinates are Integer, so each Double result is converted
        ' implicitly with rounding. Halves go to the even integer, so 260.5 becomes 260 while
        ' 257.5 becomes 258.
        LineShape83.Y2 = 293 - n
        ' The right marker's top-left sits 3 pixels above the line end and the label 6 above. Both
        ' subtract n, so they travel with the right end.
        OvalShape37.Location = New Point(1060, 290 - n)
        Label31.Location = New Point(1075, 287 - n)
        ' The left end uses the smaller offset i. With FeatherValue 0 both ends return to 293 and
        ' the line is level.
        LineShape83.Y1 = 293 - i

        ' This second line shares the left point of the row. Only its Y1 is set, so its other end
        ' stays where the designer placed it and the line pivots around that end.
        LineShape87.Y1 = 293 - i

        ' The left marker at x 348 follows i, not n, so it stays on the left end.
        OvalShape41.Location = New Point(348, 290 - i)

        LineShape84.Y2 = 303 - n
        OvalShape38.Location = New Point(1060, 300 - n)
        Label32.Location = New Point(1075, 297 - n)
        LineShape84.Y1 = 303 - i

        LineShape88.Y1 = 303 - i

        OvalShape42.Location = New Point(348, 300 - i)

        LineShape1.Y2 = 313 - n
        OvalShape1.Location = New Point(1060, 310 - n)
        Label33.Location = New Point(1075, 307 - n)
        LineShape1.Y1 = 313 - i

        LineShape43.Y1 = 313 - i

        OvalShape21.Location = New Point(348, 310 - i)

        LineShape2.Y2 = 323 - n
        OvalShape2.Location = New Point(1060, 320 - n)
        Label34.Location = New Point(1075, 317 - n)
        LineShape2.Y1 = 323 - i

        LineShape44.Y1 = 323 - i
        OvalShape22.Location = New Point(348, 320 - i)

        LineShape3.Y2 = 333 - n
        OvalShape3.Location = New Point(1060, 330 - n)
        Label35.Location = New Point(1075, 327 - n)
        LineShape3.Y1 = 333 - i

        LineShape45.Y1 = 333 - i

        OvalShape23.Location = New Point(348, 330 - i)

        LineShape4.Y2 = 343 - n
        OvalShape4.Location = New Point(1060, 340 - n)
        Label36.Location = New Point(1075, 337 - n)
        LineShape4.Y1 = 343 - i

        LineShape46.Y1 = 343 - i

        OvalShape24.Location = New Point(348, 340 - i)

        LineShape5.Y2 = 353 - n
        OvalShape5.Location = New Point(1060, 350 - n)
        Label37.Location = New Point(1075, 347 - n)
        LineShape5.Y1 = 353 - i

        Lineshape47.Y1 = 353 - i

        OvalShape25.Location = New Point(348, 350 - i)

        LineShape6.Y2 = 363 - n
        OvalShape6.Location = New Point(1060, 360 - n)
        Label38.Location = New Point(1075, 357 - n)
        LineShape6.Y1 = 363 - i

        LineShape48.Y1 = 363 - i

        OvalShape26.Location = New Point(348, 360 - i)

        LineShape7.Y2 = 373 - n
        OvalShape7.Location = New Point(1060, 370 - n)
        Label39.Location = New Point(1075, 367 - n)
        LineShape7.Y1 = 373 - i

        LineShape49.Y1 = 373 - i

        OvalShape27.Location = New Point(348, 370 - i)

        ' From here the offsets within a row are irregular. In this row the marker is 3 above the
        ' line but the label is 7 above, and the following rows step by 5 pixels rather than 10.
        ' The rows cannot be regenerated from one base and a fixed spacing without shifting some
        ' of them.
        LineShape8.Y2 = 384 - n
        OvalShape8.Location = New Point(1060, 381 - n)
        Label40.Location = New Point(1075, 377 - n)
        LineShape8.Y1 = 384 - i

        LineShape50.Y1 = 384 - i

        OvalShape28.Location = New Point(348, 381 - i)

        ' This row is placed between the 384 and 394 rows. Its controls (Label61, OvalShape20,
        ' OvalShape48) fall outside the numbering used by the neighbouring rows.
        LineShape98.Y2 = 389 - n
        OvalShape20.Location = New Point(1060, 386 - n)
        Label61.Location = New Point(1075, 383 - n)
        LineShape98.Y1 = 389 - i

        LineShape99.Y1 = 389 - i

        ' This left marker sits 2 pixels above its line, while the right marker in the same row
        ' sits 3 above.
        OvalShape48.Location = New Point(348, 387 - i)

        LineShape9.Y2 = 394 - n
        OvalShape9.Location = New Point(1060, 392 - n)
        Label41.Location = New Point(1075, 387 - n)
        LineShape9.Y1 = 394 - i

        LineShape51.Y1 = 394 - i

        OvalShape29.Location = New Point(348, 392 - i)

        LineShape10.Y2 = 403 - n
        OvalShape10.Location = New Point(1060, 401 - n)
        Label42.Location = New Point(1075, 397 - n)
        LineShape10.Y1 = 403 - i

        LineShape52.Y1 = 403 - i

        OvalShape30.Location = New Point(348, 401 - i)

        LineShape11.Y2 = 413 - n
        OvalShape11.Location = New Point(1060, 410 - n)
        Label43.Location = New Point(1075, 407 - n)
        LineShape11.Y1 = 413 - i

        LineShape53.Y1 = 413 - i

        OvalShape31.Location = New Point(348, 410 - i)

        LineShape12.Y2 = 423 - n
        OvalShape12.Location = New Point(1060, 420 - n)
        Label44.Location = New Point(1075, 417 - n)
        LineShape12.Y1 = 423 - i

        LineShape54.Y1 = 423 - i

        OvalShape32.Location = New Point(348, 420 - i)

        LineShape13.Y2 = 433 - n
        OvalShape13.Location = New Point(1060, 430 - n)
        Label45.Location = New Point(1075, 427 - n)
        LineShape13.Y1 = 433 - i

        LineShape55.Y1 = 433 - i

        OvalShape33.Location = New Point(348, 430 - i)

        LineShape14.Y2 = 443 - n
        OvalShape14.Location = New Point(1060, 440 - n)
        Label46.Location = New Point(1075, 437 - n)
        LineShape14.Y1 = 443 - i

        LineShape56.Y1 = 443 - i

        OvalShape34.Location = New Point(348, 440 - i)

        LineShape15.Y2 = 453 - n
        OvalShape15.Location = New Point(1060, 450 - n)
        Label47.Location = New Point(1075, 447 - n)
        LineShape15.Y1 = 453 - i

        LineShape57.Y1 = 453 - i

        OvalShape35.Location = New Point(348, 450 - i)

        ' The last two rows continue the 10-pixel spacing up to the 483 base.
        LineShape16.Y2 = 463 - n
        OvalShape16.Location = New Point(1060, 460 - n)
        Label48.Location = New Point(1075, 457 - n)
        LineShape16.Y1 = 463 - i

        LineShape58.Y1 = 463 - i

        OvalShape36.Location = New Point(348, 460 - i)

        LineShape85.Y2 = 473 - n
        OvalShape39.Location = New Point(1060, 470 - n)
        Label49.Location = New Point(1075, 467 - n)
        LineShape85.Y1 = 473 - i

        LineShape89.Y1 = 473 - i

        OvalShape43.Location = New Point(348, 470 - i)

        LineShape86.Y2 = 483 - n
        OvalShape40.Location = New Point(1060, 480 - n)
        Label50.Location = New Point(1075, 477 - n)
        LineShape86.Y1 = 483 - i

        LineShape90.Y1 = 483 - i

        OvalShape44.Location = New Point(348, 480 - i)
    End Sub
End Class
