' Sets the positions of line, oval and label shapes on the form. One routine places twenty-one
' rows of markers at fixed heights. Two routines move one end of each of two distance lines
' according to the streamer count and the feather controls. None of them keeps state of its own:
' each reads form controls (Streamer_No, FeatherValue, Feather_SB, Feather_PS) and writes
' coordinates straight onto the shapes. TailBuoy_DistLines and TailBuoy_DistLines_2 share one
' table of base heights and differ only in the shift they apply and the check-box condition, so a
' change to a base value belongs in both.
Partial Public Class form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Lays out twenty-one rows from constants only, each with a flat line, a right oval at x 1060,
    ''' a label at x 1075 and a left oval at x 348. FeatherValue is not read, so every call gives
    ''' the same layout. Rows mostly step 10 pixels from 293 to 483, but the rows between 373 and
    ''' 403 sit closer together.
    ''' </summary>
    Sub Feather_Nil()

        ' In each block the first line gets equal Y1 and Y2, so it lies flat at that height, with
        ' the oval's top-left 3 pixels above it and the label 6 above. The second line
        ' (LineShape87 here) gets only Y1, so its Y2 end stays wherever it already was.
        LineShape83.Y2 = 293
        OvalShape37.Location = New System.Drawing.Point(1060, 290)
        Label31.Location = New System.Drawing.Point(1075, 287)
        LineShape83.Y1 = 293
        LineShape87.Y1 = 293
        OvalShape41.Location = New System.Drawing.Point(348, 290)

        LineShape84.Y2 = 303
        OvalShape38.Location = New System.Drawing.Point(1060, 300)
        Label32.Location = New System.Drawing.Point(1075, 297)
        LineShape84.Y1 = 303
        LineShape88.Y1 = 303
        OvalShape42.Location = New System.Drawing.Point(348, 300)

        ' Rows from here pair LineShape1–16 with LineShape43–58 and OvalShape1–16 with
        ' OvalShape21–36, with the numbers advancing together. The exception is the row at 389,
        ' which uses LineShape98/99, OvalShape20/48 and Label61.
        LineShape1.Y2 = 313
        OvalShape1.Location = New System.Drawing.Point(1060, 310)
        Label33.Location = New System.Drawing.Point(1075, 307)
        LineShape1.Y1 = 313
        LineShape43.Y1 = 313
        OvalShape21.Location = New System.Drawing.Point(348, 310)

        LineShape2.Y2 = 323
        OvalShape2.Location = New System.Drawing.Point(1060, 320)
        Label34.Location = New System.Drawing.Point(1075, 317)
        LineShape2.Y1 = 323
        LineShape44.Y1 = 323
        OvalShape22.Location = New System.Drawing.Point(348, 320)

        LineShape3.Y2 = 333
        OvalShape3.Location = New System.Drawing.Point(1060, 330)
        Label35.Location = New System.Drawing.Point(1075, 327)
        LineShape3.Y1 = 333
        LineShape45.Y1 = 333
        OvalShape23.Location = New System.Drawing.Point(348, 330)

        LineShape4.Y2 = 343
        OvalShape4.Location = New System.Drawing.Point(1060, 340)
        Label36.Location = New System.Drawing.Point(1075, 337)
        LineShape4.Y1 = 343
        LineShape46.Y1 = 343
        OvalShape24.Location = New System.Drawing.Point(348, 340)

        LineShape5.Y2 = 353
        OvalShape5.Location = New System.Drawing.Point(1060, 350)
        Label37.Location = New System.Drawing.Point(1075, 347)
        LineShape5.Y1 = 353
        ' VB names are case-insensitive, so Lineshape47 is the same control as LineShape47.
        Lineshape47.Y1 = 353
        OvalShape25.Location = New System.Drawing.Point(348, 350)

        LineShape6.Y2 = 363
        OvalShape6.Location = New System.Drawing.Point(1060, 360)
        Label38.Location = New System.Drawing.Point(1075, 357)
        LineShape6.Y1 = 363
        LineShape48.Y1 = 363
        OvalShape26.Location = New System.Drawing.Point(348, 360)

        LineShape7.Y2 = 373
        OvalShape7.Location = New System.Drawing.Point(1060, 370)
        Label39.Location = New System.Drawing.Point(1075, 367)
        LineShape7.Y1 = 373
        LineShape49.Y1 = 373
        OvalShape27.Location = New System.Drawing.Point(348, 370)

        ' The offsets stop following one formula here: the line is at 384, the right oval at 381
        ' and the label at 377 (7 above). The next row at 389 has its left oval at 387 rather than
        ' 386, and the row at 394 has ovals 2 above. Each row's numbers must be edited
        ' individually rather than derived from the row above.
        LineShape8.Y2 = 384
        OvalShape8.Location = New System.Drawing.Point(1060, 381)
        Label40.Location = New System.Drawing.Point(1075, 377)
        LineShape8.Y1 = 384
        LineShape50.Y1 = 384
        OvalShape28.Location = New System.Drawing.Point(348, 381)

        LineShape98.Y2 = 389
        OvalShape20.Location = New System.Drawing.Point(1060, 386)
        Label61.Location = New System.Drawing.Point(1075, 383)
        LineShape98.Y1 = 389
        LineShape99.Y1 = 389
        OvalShape48.Location = New System.Drawing.Point(348, 387)

        LineShape9.Y2 = 394
        OvalShape9.Location = New System.Drawing.Point(1060, 392)
        Label41.Location = New System.Drawing.Point(1075, 387)
        LineShape9.Y1 = 394
        LineShape51.Y1 = 394
        OvalShape29.Location = New System.Drawing.Point(348, 392)

        LineShape10.Y2 = 403
        OvalShape10.Location = New System.Drawing.Point(1060, 401)
        Label42.Location = New System.Drawing.Point(1075, 397)
        LineShape10.Y1 = 403
        LineShape52.Y1 = 403
        OvalShape30.Location = New System.Drawing.Point(348, 401)

        LineShape11.Y2 = 413
        OvalShape11.Location = New System.Drawing.Point(1060, 410)
        Label43.Location = New System.Drawing.Point(1075, 407)
        LineShape11.Y1 = 413
        LineShape53.Y1 = 413
        OvalShape31.Location = New System.Drawing.Point(348, 410)

        LineShape12.Y2 = 423
        OvalShape12.Location = New System.Drawing.Point(1060, 420)
        Label44.Location = New System.Drawing.Point(1075, 417)
        LineShape12.Y1 = 423
        LineShape54.Y1 = 423
        OvalShape32.Location = New System.Drawing.Point(348, 420)

        LineShape13.Y2 = 433
        OvalShape13.Location = New System.Drawing.Point(1060, 430)
        Label45.Location = New System.Drawing.Point(1075, 427)
        LineShape13.Y1 = 433
        LineShape55.Y1 = 433
        OvalShape33.Location = New System.Drawing.Point(348, 430)

        LineShape14.Y2 = 443
        OvalShape14.Location = New System.Drawing.Point(1060, 440)
        Label46.Location = New System.Drawing.Point(1075, 437)
        LineShape14.Y1 = 443
        LineShape56.Y1 = 443
        OvalShape34.Location = New System.Drawing.Point(348, 440)

        LineShape15.Y2 = 453
        OvalShape15.Location = New System.Drawing.Point(1060, 450)
        Label47.Location = New System.Drawing.Point(1075, 447)
        LineShape15.Y1 = 453
        LineShape57.Y1 = 453
        OvalShape35.Location = New System.Drawing.Point(348, 450)

        LineShape16.Y2 = 463
        OvalShape16.Location = New System.Drawing.Point(1060, 460)
        Label48.Location = New System.Drawing.Point(1075, 457)
        LineShape16.Y1 = 463
        LineShape58.Y1 = 463
        OvalShape36.Location = New System.Drawing.Point(348, 460)

        ' The last two rows use the LineShape85/86, 89/90 and OvalShape39/40, 43/44 sets, as the
        ' first two rows use 83/84, 87/88 and 37/38, 41/42.
        LineShape85.Y2 = 473
        OvalShape39.Location = New System.Drawing.Point(1060, 470)
        Label49.Location = New System.Drawing.Point(1075, 467)
        LineShape85.Y1 = 473
        LineShape89.Y1 = 473
        OvalShape43.Location = New System.Drawing.Point(348, 470)

        LineShape86.Y2 = 483
        OvalShape40.Location = New System.Drawing.Point(1060, 480)
        Label50.Location = New System.Drawing.Point(1075, 477)
        LineShape86.Y1 = 483
        LineShape90.Y1 = 483
        OvalShape44.Location = New System.Drawing.Point(348, 480)

    End Sub


    ''' <summary>
    ''' Moves the Y2 end of LineShape26 and the Y1 end of LineShape35 to base heights picked by
    ''' streamer count, then shifts both by the same amount. Subtracting moves them up when
    ''' Feather_SB is checked, and adding moves them down when Feather_PS is checked. Feather_SB
    ''' wins if both are checked. With neither checked, or a count outside 1 to 20, nothing is
    ''' assigned and both lines keep their previous positions.
    ''' </summary>
    Sub TailBuoy_DistLines() 'Historical. Now using TailBuoy_DistLines_2()
        '2013 = 155 ft dist spacing between Streamer_No 1 -> 20
        'Temporary Real Streamers only (High-Fidelty Streamers use full spacing) - For Demonstration only
        '2500/770.508 pixels = 3.25

        'Note: Should be a percent of envelope
        Dim Buoy_Shift As Double

        ' The shift grows linearly with FeatherValue: a value of 4 gives 13 pixels, and 0 leaves
        ' the base heights unchanged.
        Buoy_Shift = FeatherValue.Value * 3.25 '155 * 3.25

        ' CInt rounds a fractional control value to the nearest whole number, with halves going to
        ' even, before the Select, so 4.5 matches case 4.
        Dim Streamer_Count As Integer = CInt(Streamer_No.Value)

        If Feather_SB.Checked = True Then
            ' The base heights spread the two ends apart as the count grows. LineShape26.Y2 drops
            ' on each odd count from 3, and LineShape35.Y1 rises on each even count from 4, mostly
            ' by 10 pixels, so the gap goes from 3 at one streamer to 196 at twenty. Example:
            ' count 5 with FeatherValue 4 gives 360 − 13 = 347 and 406 − 13 = 393.
            Select Case Streamer_Count
                Case Is = 1
                    LineShape26.Y2 = 386 - Buoy_Shift
                    LineShape35.Y1 = 389 - Buoy_Shift
                Case Is = 2
                    LineShape26.Y2 = 381 - Buoy_Shift
                    LineShape35.Y1 = 397 - Buoy_Shift
                Case Is = 3
                    LineShape26.Y2 = 370 - Buoy_Shift
                    LineShape35.Y1 = 397 - Buoy_Shift
                Case Is = 4
                    LineShape26.Y2 = 370 - Buoy_Shift
                    LineShape35.Y1 = 406 - Buoy_Shift
                Case Is = 5
                    LineShape26.Y2 = 360 - Buoy_Shift
                    LineShape35.Y1 = 406 - Buoy_Shift
                Case Is = 6
                    LineShape26.Y2 = 360 - Buoy_Shift
                    LineShape35.Y1 = 416 - Buoy_Shift
                Case Is = 7
                    LineShape26.Y2 = 350 - Buoy_Shift
                    LineShape35.Y1 = 416 - Buoy_Shift
                Case Is = 8
                    LineShape26.Y2 = 350 - Buoy_Shift
                    LineShape35.Y1 = 426 - Buoy_Shift
                Case Is = 9
                    LineShape26.Y2 = 340 - Buoy_Shift
                    LineShape35.Y1 = 426 - Buoy_Shift
                Case Is = 10
                    LineShape26.Y2 = 340 - Buoy_Shift
                    LineShape35.Y1 = 436 - Buoy_Shift
                Case Is = 11
                    LineShape26.Y2 = 330 - Buoy_Shift
                    LineShape35.Y1 = 436 - Buoy_Shift
                Case Is = 12
                    LineShape26.Y2 = 330 - Buoy_Shift
                    LineShape35.Y1 = 446 - Buoy_Shift
                Case Is = 13
                    LineShape26.Y2 = 320 - Buoy_Shift
                    LineShape35.Y1 = 446 - Buoy_Shift
                Case Is = 14
                    LineShape26.Y2 = 320 - Buoy_Shift
                    LineShape35.Y1 = 456 - Buoy_Shift
                Case Is = 15
                    LineShape26.Y2 = 310 - Buoy_Shift
                    LineShape35.Y1 = 456 - Buoy_Shift
                Case Is = 16
                    LineShape26.Y2 = 310 - Buoy_Shift
                    LineShape35.Y1 = 466 - Buoy_Shift
                Case Is = 17
                    LineShape26.Y2 = 300 - Buoy_Shift
                    LineShape35.Y1 = 466 - Buoy_Shift
                Case Is = 18
                    LineShape26.Y2 = 300 - Buoy_Shift
                    LineShape35.Y1 = 476 - Buoy_Shift
                Case Is = 19
                    LineShape26.Y2 = 290 - Buoy_Shift
                    LineShape35.Y1 = 476 - Buoy_Shift
                Case Is = 20
                    LineShape26.Y2 = 290 - Buoy_Shift
                    LineShape35.Y1 = 486 - Buoy_Shift
            End Select

        ElseIf Feather_PS.Checked = True Then
            ' Uses the same base table as the Feather_SB branch with the shift added instead, so
            ' both ends move down together. Count 5 with FeatherValue 4 gives 360 + 13 = 373 and
            ' 406 + 13 = 419.
            Select Case Streamer_Count 'swap origins
                Case Is = 1
                    LineShape26.Y2 = 386 + Buoy_Shift
                    LineShape35.Y1 = 389 + Buoy_Shift
                Case Is = 2
                    LineShape26.Y2 = 381 + Buoy_Shift
                    LineShape35.Y1 = 397 + Buoy_Shift
                Case Is = 3
                    LineShape26.Y2 = 370 + Buoy_Shift
                    LineShape35.Y1 = 397 + Buoy_Shift
                Case Is = 4
                    LineShape26.Y2 = 370 + Buoy_Shift
                    LineShape35.Y1 = 406 + Buoy_Shift
                Case Is = 5
                    LineShape26.Y2 = 360 + Buoy_Shift
                    LineShape35.Y1 = 406 + Buoy_Shift
                Case Is = 6
                    LineShape26.Y2 = 360 + Buoy_Shift
                    LineShape35.Y1 = 416 + Buoy_Shift
                Case Is = 7
                    LineShape26.Y2 = 350 + Buoy_Shift
                    LineShape35.Y1 = 416 + Buoy_Shift
                Case Is = 8
                    LineShape26.Y2 = 350 + Buoy_Shift
                    LineShape35.Y1 = 426 + Buoy_Shift
                Case Is = 9
                    LineShape26.Y2 = 340 + Buoy_Shift
                    LineShape35.Y1 = 426 + Buoy_Shift
                Case Is = 10
                    LineShape26.Y2 = 340 + Buoy_Shift
                    LineShape35.Y1 = 436 + Buoy_Shift
                Case Is = 11
                    LineShape26.Y2 = 330 + Buoy_Shift
                    LineShape35.Y1 = 436 + Buoy_Shift
                Case Is = 12
                    LineShape26.Y2 = 330 + Buoy_Shift
                    LineShape35.Y1 = 446 + Buoy_Shift
                Case Is = 13
                    LineShape26.Y2 = 320 + Buoy_Shift
                    LineShape35.Y1 = 446 + Buoy_Shift
                Case Is = 14
                    LineShape26.Y2 = 320 + Buoy_Shift
                    LineShape35.Y1 = 456 + Buoy_Shift
                Case Is = 15
                    LineShape26.Y2 = 310 + Buoy_Shift
                    LineShape35.Y1 = 456 + Buoy_Shift
                Case Is = 16
                    LineShape26.Y2 = 310 + Buoy_Shift
                    LineShape35.Y1 = 466 + Buoy_Shift
                Case Is = 17
                    LineShape26.Y2 = 300 + Buoy_Shift
                    LineShape35.Y1 = 466 + Buoy_Shift
                Case Is = 18
                    LineShape26.Y2 = 300 + Buoy_Shift
                    LineShape35.Y1 = 476 + Buoy_Shift
                Case Is = 19
                    LineShape26.Y2 = 290 + Buoy_Shift
                    LineShape35.Y1 = 476 + Buoy_Shift
                ' Twenty is the highest count with a case; larger values fall through with no
                ' assignment.
                Case Is = 20
                    LineShape26.Y2 = 290 + Buoy_Shift
                    LineShape35.Y1 = 486 + Buoy_Shift
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Places the distance lines at their unfeathered base positions, but only when neither feather
    ''' box is checked. Buoy_Shift is always 0 here, so each case takes its base value unchanged.
    ''' </summary>
    Sub TailBuoy_DistLines_2()
        '2013 = 155 ft dist spacing between Streamer_No 1 -> 20
        'Temporary Real Streamers only (High-Fidelty Streamers use full spacing) - For Demonstration only
        '2500/770.508 pixels = 3.25

        'Note: Should be a percent of envelope
        Dim Buoy_Shift As Double

        Buoy_Shift = 0 * 3.25 '155 * 3.25

        ' Same CInt rounding as in TailBuoy_DistLines, so a fractional count resolves to a whole
        ' case before matching.
        Dim Streamer_Count As Integer = CInt(Streamer_No.Value)

        ' Runs only when both feather boxes are clear, which is the one combination
        ' TailBuoy_DistLines leaves untouched. If either box is checked, this routine changes
        ' nothing.
        If Feather_SB.Checked = False And Feather_PS.Checked = False Then
            ' This table must stay identical to the one in TailBuoy_DistLines. With a zero shift
            ' it yields what that method would give for a FeatherValue of 0, for example 360 and
            ' 406 for count 5. A count outside 1 to 20 leaves both lines where they were.
            Select Case Streamer_Count
                Case Is = 1
                    LineShape26.Y2 = 386 - Buoy_Shift
                    LineShape35.Y1 = 389 - Buoy_Shift
                Case Is = 2
                    LineShape26.Y2 = 381 - Buoy_Shift
                    LineShape35.Y1 = 397 - Buoy_Shift
                Case Is = 3
                    LineShape26.Y2 = 370 - Buoy_Shift
                    LineShape35.Y1 = 397 - Buoy_Shift
                Case Is = 4
                    LineShape26.Y2 = 370 - Buoy_Shift
                    LineShape35.Y1 = 406 - Buoy_Shift
                Case Is = 5
                    LineShape26.Y2 = 360 - Buoy_Shift
                    LineShape35.Y1 = 406 - Buoy_Shift
                Case Is = 6
                    LineShape26.Y2 = 360 - Buoy_Shift
                    LineShape35.Y1 = 416 - Buoy_Shift
                Case Is = 7
                    LineShape26.Y2 = 350 - Buoy_Shift
                    LineShape35.Y1 = 416 - Buoy_Shift
                Case Is = 8
                    LineShape26.Y2 = 350 - Buoy_Shift
                    LineShape35.Y1 = 426 - Buoy_Shift
                Case Is = 9
                    LineShape26.Y2 = 340 - Buoy_Shift
                    LineShape35.Y1 = 426 - Buoy_Shift
                Case Is = 10
                    LineShape26.Y2 = 340 - Buoy_Shift
                    LineShape35.Y1 = 436 - Buoy_Shift
                Case Is = 11
                    LineShape26.Y2 = 330 - Buoy_Shift
                    LineShape35.Y1 = 436 - Buoy_Shift
                Case Is = 12
                    LineShape26.Y2 = 330 - Buoy_Shift
                    LineShape35.Y1 = 446 - Buoy_Shift
                Case Is = 13
                    LineShape26.Y2 = 320 - Buoy_Shift
                    LineShape35.Y1 = 446 - Buoy_Shift
                Case Is = 14
                    LineShape26.Y2 = 320 - Buoy_Shift
                    LineShape35.Y1 = 456 - Buoy_Shift
                Case Is = 15
                    LineShape26.Y2 = 310 - Buoy_Shift
                    LineShape35.Y1 = 456 - Buoy_Shift
                Case Is = 16
                    LineShape26.Y2 = 310 - Buoy_Shift
                    LineShape35.Y1 = 466 - Buoy_Shift
                Case Is = 17
                    LineShape26.Y2 = 300 - Buoy_Shift
                    LineShape35.Y1 = 466 - Buoy_Shift
                Case Is = 18
                    LineShape26.Y2 = 300 - Buoy_Shift
                    LineShape35.Y1 = 476 - Buoy_Shift
                Case Is = 19
                    LineShape26.Y2 = 290 - Buoy_Shift
                    LineShape35.Y1 = 476 - Buoy_Shift
                ' Count 20 gives the widest spread, LineShape26.Y2 at 290 and LineShape35.Y1 at
                ' 486.
                Case Is = 20
                    LineShape26.Y2 = 290 - Buoy_Shift
                    LineShape35.Y1 = 486 - Buoy_Shift
            End Select
        End If

    End Sub

End Class
