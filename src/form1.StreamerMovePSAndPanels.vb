' Streamer and door drawings on the form are positioned, and input boxes and labels are shown or
' hidden, according to the feather value and the side chosen by the SB and PS checked controls.
' Streamer_Move_PS sets the Tail_Shift_PS and Head_Shift_PS fields from FeatherValue and moves
' each streamer's tail end, tail oval, label, head end and head oval from fixed bases. The other
' methods only set Visible flags. Each one writes only the controls it names, so what ends up on
' screen depends on which of them ran last.
Option Strict On
Imports System.Drawing.Printing

Partial Public Class form1
    Inherits System.Windows.Forms.Form

    '********************************************************************************
    'Start of Procedures / Functions ---->>
    '********************************************************************************

    Sub Streamer_Move_PS()
        ' Both shifts come from the same FeatherValue, so the tail moves about eight times as far
        ' as the head and the streamers fan out. FeatherValue 10 gives 32.5 and 4. Every position
        ' below is a constant base plus a shift, not an offset from the current position, so
        ' calling this twice with the same value gives the same layout. A negative FeatherValue
        ' moves everything up by the same rules.
        Tail_Shift_PS = FeatherValue.Value * 3.25
        Head_Shift_PS = FeatherValue.Value * 0.4

        ' The line end, its tail oval and its label all add the same Tail_Shift_PS, so their fixed
        ' offsets (+4, +1, -2) keep them together at any feather. With Tail_Shift_PS = 32.5,
        ' CInt(325.5) rounds half to even and gives Y2 = 326.
        LineShape83.Y2 = CInt(289 + 4 + Tail_Shift_PS)
        OvalShape37.Location = New Point(1060, CInt(290 + Tail_Shift_PS))
        Label31.Location = New Point(1075, CInt(287 + Tail_Shift_PS))

        ' Each streamer and its lead-in line share one Y1, so both must change together or the
        ' streamer comes apart from its lead-in. With Head_Shift_PS = 4 both get 297.
        LineShape83.Y1 = CInt(293 + Head_Shift_PS)
        LineShape87.Y1 = CInt(293 + Head_Shift_PS)
        ' Head ovals sit at X 348 and move with Head_Shift_PS, not with Tail_Shift_PS.
        OvalShape41.Location = New Point(348, CInt(290 + Head_Shift_PS))

        ' Each later row repeats the pattern of the first row, with bases 10 lower. At
        ' FeatherValue 10 this row's half values show the rounding: CInt(335.5) gives Y2 = 336,
        ' CInt(332.5) puts the oval at 332, and CInt(329.5) puts the label at 330.
        LineShape84.Y2 = CInt(299 + 4 + Tail_Shift_PS)
        OvalShape38.Location = New Point(1060, CInt(300 + Tail_Shift_PS))
        Label32.Location = New Point(1075, CInt(297 + Tail_Shift_PS))

        ' At FeatherValue 10 both lines here get Y1 = 307, and the head oval goes to 304. That is
        ' 3 above the line, the same gap as in the first row.
        LineShape84.Y1 = CInt(303 + Head_Shift_PS)
        LineShape88.Y1 = CInt(303 + Head_Shift_PS)
        OvalShape42.Location = New Point(348, CInt(300 + Head_Shift_PS))

        LineShape1.Y2 = CInt(309 + 4 + Tail_Shift_PS)
        OvalShape1.Location = New Point(1060, CInt(310 + Tail_Shift_PS))
        Label33.Location = New Point(1075, CInt(307 + Tail_Shift_PS))

        LineShape1.Y1 = CInt(313 + Head_Shift_PS)
        LineShape43.Y1 = CInt(313 + Head_Shift_PS)
        OvalShape21.Location = New Point(348, CInt(310 + Head_Shift_PS))

        LineShape2.Y2 = CInt(319 + 4 + Tail_Shift_PS)
        OvalShape2.Location = New Point(1060, CInt(320 + Tail_Shift_PS))
        Label34.Location = New Point(1075, CInt(317 + Tail_Shift_PS))

        LineShape2.Y1 = CInt(323 + Head_Shift_PS)
        LineShape44.Y1 = CInt(323 + Head_Shift_PS)
        OvalShape22.Location = New Point(348, CInt(320 + Head_Shift_PS))

        LineShape3.Y2 = CInt(329 + 4 + Tail_Shift_PS)
        OvalShape3.Location = New Point(1060, CInt(330 + Tail_Shift_PS))
        Label35.Location = New Point(1075, CInt(327 + Tail_Shift_PS))

        LineShape3.Y1 = CInt(333 + Head_Shift_PS)
        LineShape45.Y1 = CInt(333 + Head_Shift_PS)
        OvalShape23.Location = New Point(348, CInt(330 + Head_Shift_PS))

        LineShape4.Y2 = CInt(339 + 4 + Tail_Shift_PS)
        OvalShape4.Location = New Point(1060, CInt(340 + Tail_Shift_PS))
        Label36.Location = New Point(1075, CInt(337 + Tail_Shift_PS))

        LineShape4.Y1 = CInt(343 + Head_Shift_PS)
        LineShape46.Y1 = CInt(343 + Head_Shift_PS)
        OvalShape24.Location = New Point(348, CInt(340 + Head_Shift_PS))

        LineShape5.Y2 = CInt(349 + 4 + Tail_Shift_PS)
        OvalShape5.Location = New Point(1060, CInt(350 + Tail_Shift_PS))
        Label37.Location = New Point(1075, CInt(347 + Tail_Shift_PS))

        LineShape5.Y1 = CInt(353 + Head_Shift_PS)
        Lineshape47.Y1 = CInt(353 + Head_Shift_PS)
        OvalShape25.Location = New Point(348, CInt(350 + Head_Shift_PS))

        LineShape6.Y2 = CInt(359 + 4 + Tail_Shift_PS)
        OvalShape6.Location = New Point(1060, CInt(360 + Tail_Shift_PS))
        Label38.Location = New Point(1075, CInt(357 + Tail_Shift_PS))

        LineShape6.Y1 = CInt(363 + Head_Shift_PS)
        LineShape48.Y1 = CInt(363 + Head_Shift_PS)
        OvalShape26.Location = New Point(348, CInt(360 + Head_Shift_PS))

        LineShape7.Y2 = CInt(369 + 4 + Tail_Shift_PS)
        OvalShape7.Location = New Point(1060, CInt(370 + Tail_Shift_PS))
        Label39.Location = New Point(1075, CInt(367 + Tail_Shift_PS))

        LineShape7.Y1 = CInt(373 + Head_Shift_PS)
        LineShape49.Y1 = CInt(373 + Head_Shift_PS)
        OvalShape27.Location = New Point(348, CInt(370 + Head_Shift_PS))

        ' From this row on the bases no longer step by 10. This row's tail oval sits at 381 and
        ' its label at 377. The LineShape98 row below starts only 5 lower, and the LineShape9 row
        ' follows 5 after that. Each of these rows' numbers must be read on its own when one is
        ' changed.
        LineShape8.Y2 = CInt(380 + 4 + Tail_Shift_PS)
        OvalShape8.Location = New Point(1060, CInt(381 + Tail_Shift_PS))
        Label40.Location = New Point(1075, CInt(377 + Tail_Shift_PS))

        LineShape8.Y1 = CInt(384 + Head_Shift_PS)
        LineShape50.Y1 = CInt(384 + Head_Shift_PS)
        OvalShape28.Location = New Point(348, CInt(381 + Head_Shift_PS))

        ' This row pairs LineShape98 with LineShape99 and uses OvalShape20 and OvalShape48,
        ' outside the numbering of its neighbours. Its head oval base of 387 is 2 above the line's
        ' 389, not 3.
        LineShape98.Y2 = CInt(385 + 4 + Tail_Shift_PS)
        OvalShape20.Location = New Point(1060, CInt(386 + Tail_Shift_PS))
        Label61.Location = New Point(1075, CInt(383 + Tail_Shift_PS))

        LineShape98.Y1 = CInt(389 + Head_Shift_PS)
        LineShape99.Y1 = CInt(389 + Head_Shift_PS)
        OvalShape48.Location = New Point(348, CInt(387 + Head_Shift_PS))

        ' Here and in the LineShape10 row the tail oval is 2 above the shifted line end (392
        ' against 394), not 3, and the label is 7 above it.
        LineShape9.Y2 = CInt(390 + 4 + Tail_Shift_PS)
        OvalShape9.Location = New Point(1060, CInt(392 + Tail_Shift_PS))
        Label41.Location = New Point(1075, CInt(387 + Tail_Shift_PS))

        LineShape9.Y1 = CInt(394 + Head_Shift_PS)
        LineShape51.Y1 = CInt(394 + Head_Shift_PS)
        OvalShape29.Location = New Point(348, CInt(392 + Head_Shift_PS))

        LineShape10.Y2 = CInt(399 + 4 + Tail_Shift_PS)
        OvalShape10.Location = New Point(1060, CInt(401 + Tail_Shift_PS))
        Label42.Location = New Point(1075, CInt(397 + Tail_Shift_PS))

        LineShape10.Y1 = CInt(403 + Head_Shift_PS)
        LineShape52.Y1 = CInt(403 + Head_Shift_PS)
        OvalShape30.Location = New Point(348, CInt(401 + Head_Shift_PS))

        LineShape11.Y2 = CInt(409 + 4 + Tail_Shift_PS)
        OvalShape11.Location = New Point(1060, CInt(410 + Tail_Shift_PS))
        Label43.Location = New Point(1075, CInt(407 + Tail_Shift_PS))

        LineShape11.Y1 = CInt(413 + Head_Shift_PS)
        LineShape53.Y1 = CInt(413 + Head_Shift_PS)
        OvalShape31.Location = New Point(348, CInt(410 + Head_Shift_PS))

        LineShape12.Y2 = CInt(419 + 4 + Tail_Shift_PS)
        OvalShape12.Location = New Point(1060, CInt(420 + Tail_Shift_PS))
        Label44.Location = New Point(1075, CInt(417 + Tail_Shift_PS))

        LineShape12.Y1 = CInt(423 + Head_Shift_PS)
        LineShape54.Y1 = CInt(423 + Head_Shift_PS)
        OvalShape32.Location = New Point(348, CInt(420 + Head_Shift_PS))

        LineShape13.Y2 = CInt(429 + 4 + Tail_Shift_PS)
        OvalShape13.Location = New Point(1060, CInt(430 + Tail_Shift_PS))
        Label45.Location = New Point(1075, CInt(427 + Tail_Shift_PS))

        LineShape13.Y1 = CInt(433 + Head_Shift_PS)
        LineShape55.Y1 = CInt(433 + Head_Shift_PS)
        OvalShape33.Location = New Point(348, CInt(430 + Head_Shift_PS))

        LineShape14.Y2 = CInt(439 + 4 + Tail_Shift_PS)
        OvalShape14.Location = New Point(1060, CInt(440 + Tail_Shift_PS))
        Label46.Location = New Point(1075, CInt(437 + Tail_Shift_PS))

        LineShape14.Y1 = CInt(443 + Head_Shift_PS)
        LineShape56.Y1 = CInt(443 + Head_Shift_PS)
        OvalShape34.Location = New Point(348, CInt(440 + Head_Shift_PS))

        LineShape15.Y2 = CInt(449 + 4 + Tail_Shift_PS)
        OvalShape15.Location = New Point(1060, CInt(450 + Tail_Shift_PS))
        Label47.Location = New Point(1075, CInt(447 + Tail_Shift_PS))

        LineShape15.Y1 = CInt(453 + Head_Shift_PS)
        LineShape57.Y1 = CInt(453 + Head_Shift_PS)
        OvalShape35.Location = New Point(348, CInt(450 + Head_Shift_PS))

        LineShape16.Y2 = CInt(459 + 4 + Tail_Shift_PS)
        OvalShape16.Location = New Point(1060, CInt(460 + Tail_Shift_PS))
        Label48.Location = New Point(1075, CInt(457 + Tail_Shift_PS))

        LineShape16.Y1 = CInt(463 + Head_Shift_PS)
        LineShape58.Y1 = CInt(463 + Head_Shift_PS)
        OvalShape36.Location = New Point(348, CInt(460 + Head_Shift_PS))

        LineShape85.Y2 = CInt(469 + 4 + Tail_Shift_PS)
        OvalShape39.Location = New Point(1060, CInt(470 + Tail_Shift_PS))
        Label49.Location = New Point(1075, CInt(467 + Tail_Shift_PS))

        LineShape85.Y1 = CInt(473 + Head_Shift_PS)
        LineShape89.Y1 = CInt(473 + Head_Shift_PS)
        OvalShape43.Location = New Point(348, CInt(470 + Head_Shift_PS))

        ' This last row is the lowest one the method moves. At FeatherValue 10 its tail end is
        ' CInt(483 + 32.5) = CInt(515.5) = 516, and its head lines get Y1 = 487.
        LineShape86.Y2 = CInt(479 + 4 + Tail_Shift_PS)
        OvalShape40.Location = New Point(1060, CInt(480 + Tail_Shift_PS))
        Label50.Location = New Point(1075, CInt(477 + Tail_Shift_PS))

        LineShape86.Y1 = CInt(483 + Head_Shift_PS)
        LineShape90.Y1 = CInt(483 + Head_Shift_PS)
        OvalShape44.Location = New Point(348, CInt(480 + Head_Shift_PS))

    End Sub
    ''' <summary>
    ''' Hides both door groups completely, including the TextBox2 and TextBox5 inputs and their
    ''' labels. Show_Doors never sets those inputs back to visible, so after this call they reappear
    ''' only through the feather and obstruction methods.
    ''' </summary>
    Sub Hide_Doors()

        RectangleShape5.Visible = False
        LineShape17.Visible = False
        LineShape19.Visible = False
        LineShape25.Visible = False
        LineShape31.Visible = False
        LineShape32.Visible = False
        TextBox2.Visible = False
        Label13.Visible = False
        Label14.Visible = False

        ' This second group is the one whose extra lines (34, 38, 39) and TextBox5 input
        ' Show_Doors treats as the PS side.
        RectangleShape7.Visible = False
        LineShape18.Visible = False
        LineShape20.Visible = False
        LineShape34.Visible = False
        LineShape38.Visible = False
        LineShape39.Visible = False
        TextBox5.Visible = False
        Label18.Visible = False
        Label19.Visible = False

    End Sub
    ''' <summary>
    ''' In all three branches both door rectangles and their two lines are shown; the branches
    ''' differ only in which side's extra lines and text input are turned off. Obstr_SB is tested
    ''' first, so if both sides are checked the SB layout wins.
    ''' </summary>
    Sub Show_Doors()
        If Obstr_SB.Checked Then
            'Show both doors
            RectangleShape5.Visible = True
            LineShape17.Visible = True
            LineShape19.Visible = True
            LineShape25.Visible = True
            LineShape31.Visible = True
            LineShape32.Visible = True

            RectangleShape7.Visible = True
            LineShape18.Visible = True
            LineShape20.Visible = True

            ' Clears the PS-side extras and the TextBox5 input, which may still be visible from an
            ' earlier PS selection.
            LineShape34.Visible = False
            LineShape38.Visible = False
            LineShape39.Visible = False
            TextBox5.Visible = False
            Label18.Visible = False
            Label19.Visible = False

        ElseIf Obstr_PS.Checked Then
            'Show both doors
            RectangleShape7.Visible = True
            LineShape18.Visible = True
            LineShape20.Visible = True

            ' The mirror of the SB branch: the SB extras, TextBox2 and Labels 13 and 14 go off.
            ' TextBox5 is not turned on here; that is left to the feather and obstruction methods.
            LineShape25.Visible = False
            LineShape31.Visible = False
            LineShape32.Visible = False
            TextBox2.Visible = False
            Label13.Visible = False
            Label14.Visible = False


            LineShape34.Visible = True
            LineShape38.Visible = True
            LineShape39.Visible = True

            RectangleShape5.Visible = True
            LineShape17.Visible = True
            LineShape19.Visible = True

        Else
            'Show both doors
            RectangleShape5.Visible = True
            LineShape17.Visible = True
            LineShape19.Visible = True

            RectangleShape7.Visible = True
            LineShape18.Visible = True
            LineShape20.Visible = True

            ' With no obstruction side, neither side's extras stay visible.
            LineShape25.Visible = False
            LineShape31.Visible = False
            LineShape32.Visible = False
            LineShape34.Visible = False
            LineShape38.Visible = False
            LineShape39.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Does nothing unless Obstr_PS is checked. It then brings up the TextBox8, TextBox11,
    ''' TextBox12 and NumericUpDown2 set, which the other methods show when obstruction and feather
    ''' are on different sides. It hides the PS obstruction box, TextBox5 and the TextBox7,
    ''' TextBox9, TextBox10 set. Label63 and Label30, which the other methods switch together with
    ''' NumericUpDown2, are left unchanged here, as are all SB obstruction controls.
    ''' </summary>
    Sub For_SB_Feather_Only()
        If Obstr_PS.Checked Then
            'Obstruction
            CPA_ValueBox_PS.Visible = False
            Label21.Visible = False

            'Feather_fwd
            TextBox8.Visible = True
            ' NumericUpDown1 belongs to the other feather set, so it is hidden while
            ' NumericUpDown2 is shown.
            NumericUpDown1.Visible = False
            TextBox11.Visible = True
            TextBox12.Visible = True
            NumericUpDown2.Visible = True


            'Current Values

            TextBox5.Visible = False
            TextBox7.Visible = False
            TextBox9.Visible = False
            TextBox10.Visible = False

            Label59.Visible = False
            Label58.Visible = True

            'Labels
            Label20.Visible = False
            Label28.Visible = True
            Label27.Visible = False
            Label29.Visible = False
            Label62.Visible = False
        End If

    End Sub
    ''' <summary>
    ''' For an SB obstruction, chooses controls by feather side. With the feather also on SB, the SB
    ''' obstruction box and the TextBox2 values come up and both feather sets go off. With the
    ''' feather on PS, those SB controls go off and only the TextBox7, NumericUpDown1, TextBox9 and
    ''' TextBox10 set is shown. Feather_SB is tested first, and with neither checked nothing
    ''' changes.
    ''' </summary>
    Sub Obstr_and_Feather_on_SB()
        '-----------------Feather on SB-----------------

        If Feather_SB.Checked Then
            'Obstruction
            CPA_ValueBox_SB.Visible = True
            Label16.Visible = True
            Label15.Visible = True

            'Feather
            TextBox7.Visible = False
            Label59.Visible = False
            Label27.Visible = False

            NumericUpDown1.Visible = False
            Label62.Visible = False
            Label29.Visible = False

            'Current Values
            TextBox2.Visible = True
            Label13.Visible = True
            Label14.Visible = True

            TextBox9.Visible = False
            TextBox10.Visible = False

            NumericUpDown2.Visible = False
            Label63.Visible = False
            Label30.Visible = False

            TextBox8.Visible = False
            Label58.Visible = False
            Label28.Visible = False
            TextBox11.Visible = False
            TextBox12.Visible = False

        ElseIf Feather_PS.Checked Then
            'Obstruction
            CPA_ValueBox_SB.Visible = False
            Label16.Visible = False
            Label15.Visible = False

            'Feather
            TextBox7.Visible = True
            Label59.Visible = True
            Label27.Visible = True

            NumericUpDown1.Visible = True
            Label62.Visible = True
            Label29.Visible = True

            'Current Values
            TextBox2.Visible = False
            Label13.Visible = False
            Label14.Visible = False


            TextBox9.Visible = True
            TextBox10.Visible = True

            NumericUpDown2.Visible = False
            Label63.Visible = False
            Label30.Visible = False

            TextBox8.Visible = False
            Label58.Visible = False
            Label28.Visible = False
            TextBox11.Visible = False
            TextBox12.Visible = False


        End If

    End Sub

    ''' <summary>
    ''' The mirror of Obstr_and_Feather_on_SB for a PS obstruction. The same side shows the PS
    ''' obstruction box and TextBox5 with both feather sets off. A feather on SB shows only the
    ''' TextBox8, NumericUpDown2, TextBox11 and TextBox12 set. With neither checked nothing changes.
    ''' </summary>
    Sub Obstr_and_Feather_on_PS()

        If Feather_PS.Checked Then
            'Obstruction
            CPA_ValueBox_PS.Visible = True
            Label21.Visible = True
            Label20.Visible = True

            'Feather
            TextBox8.Visible = False
            Label58.Visible = False
            Label28.Visible = False

            NumericUpDown2.Visible = False
            Label63.Visible = False
            Label30.Visible = False

            'Current Values
            TextBox5.Visible = True
            Label18.Visible = True
            Label19.Visible = True

            TextBox11.Visible = False
            TextBox12.Visible = False

            NumericUpDown1.Visible = False
            Label62.Visible = False
            Label29.Visible = False

            TextBox7.Visible = False
            Label59.Visible = False
            Label27.Visible = False

            TextBox9.Visible = False
            TextBox10.Visible = False

        ElseIf Feather_SB.Checked Then
            'Obstruction
            CPA_ValueBox_PS.Visible = False
            Label21.Visible = False
            Label20.Visible = False

            'Feather
            TextBox8.Visible = True
            Label58.Visible = True
            Label28.Visible = True

            NumericUpDown2.Visible = True
            Label63.Visible = True
            Label30.Visible = True

            TextBox11.Visible = True
            TextBox12.Visible = True

            'Current Values
            TextBox5.Visible = False
            Label18.Visible = False
            Label19.Visible = False

            NumericUpDown1.Visible = False
            Label62.Visible = False
            Label29.Visible = False

            TextBox7.Visible = False
            Label59.Visible = False
            Label27.Visible = False

            TextBox9.Visible = False
            TextBox10.Visible = False


        End If

    End Sub

    ''' <summary>
    ''' Chooses by obstruction side instead of feather side. Unlike Obstr_and_Feather_on_SB, each
    ''' branch writes only one feather set. The SB branch hides the TextBox7 set and leaves the
    ''' TextBox8 set as it was. The PS branch shows the TextBox8 set and leaves the TextBox7 set
    ''' untouched. With neither checked nothing changes.
    ''' </summary>
    Sub Feather_and_Obstr_on_SB()
        '-----------------------------------OBSTRUCTION ON SB--------------------------------------
        If Obstr_SB.Checked Then
            'Obstruction
            CPA_ValueBox_SB.Visible = True
            Label16.Visible = True
            Label15.Visible = True

            'Feather
            TextBox7.Visible = False
            Label59.Visible = False
            Label27.Visible = False

            'Current values
            TextBox2.Visible = True

            Label14.Visible = True
            Label13.Visible = True
            NumericUpDown1.Visible = False
            Label29.Visible = False
            Label62.Visible = False

            TextBox9.Visible = False
            TextBox10.Visible = False

        ElseIf Obstr_PS.Checked Then
            'Obstruction
            CPA_ValueBox_PS.Visible = False
            Label21.Visible = False
            Label20.Visible = False

            'Feather
            TextBox8.Visible = True
            Label58.Visible = True
            Label28.Visible = True

            'Current Values
            TextBox5.Visible = False
            Label19.Visible = False
            Label18.Visible = False

            NumericUpDown2.Visible = True
            Label30.Visible = True
            Label63.Visible = True

            TextBox11.Visible = True
            TextBox12.Visible = True

        End If
    End Sub

    ''' <summary>
    ''' The mirror of Feather_and_Obstr_on_SB. A PS obstruction shows the PS box and TextBox5 and
    ''' hides only the TextBox8 set. An SB obstruction hides the SB box and TextBox2 and shows only
    ''' the TextBox7 set. In each case the other feather set keeps its earlier state.
    ''' </summary>
    Sub Feather_and_Obstr_on_PS()
        'Feather_fwd_on_PS
        '------------------OBSTRUCTION ON PS-----------------------
        If Obstr_PS.Checked Then
            'Obstruction
            CPA_ValueBox_PS.Visible = True
            Label20.Visible = True
            Label21.Visible = True

            'Feather
            TextBox8.Visible = False
            Label58.Visible = False
            Label28.Visible = False

            'Current values
            TextBox5.Visible = True
            Label19.Visible = True
            Label18.Visible = True

            NumericUpDown2.Visible = False
            Label30.Visible = False
            Label63.Visible = False

            TextBox11.Visible = False
            TextBox12.Visible = False


        ElseIf Obstr_SB.Checked Then
            'Obstruction_on_SB
            CPA_ValueBox_SB.Visible = False
            Label15.Visible = False
            Label16.Visible = False

            'Feather
            TextBox7.Visible = True
            Label59.Visible = True
            Label27.Visible = True

            'Current values
            TextBox2.Visible = False
            Label13.Visible = False
            Label14.Visible = False

            NumericUpDown1.Visible = True
            Label29.Visible = True
            Label62.Visible = True

            TextBox9.Visible = True
            TextBox10.Visible = True

        End If

    End Sub

End Class
