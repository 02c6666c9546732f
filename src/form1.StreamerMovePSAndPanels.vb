Option Strict On
Imports System.Drawing.Printing

Partial Public Class form1
    Inherits System.Windows.Forms.Form

    '********************************************************************************
    'Start of Procedures / Functions ---->>
    '********************************************************************************

    Sub Streamer_Move_PS()
        str_len_PS = Convert.ToDouble(FeatherValue.Value) * 3.25
        scl_add_d = Convert.ToDouble(FeatherValue.Value) * 0.4

        ' The line end, its tail oval and its label all add the same str_len_PS, so their fixed
        ' offsets (+4, +1, -2) keep them together at any feather. With str_len_PS = 32.5,
        ' CInt(325.5) rounds half to even and gives Y2 = 326.
        LineShape83.Y2 = CInt(289 + 4 + str_len_PS)
        ' Only Y follows the feather. X stays at 1060 for tail ovals and 1075 for labels.
        OvalShape37.Location = New Point(1060, CInt(290 + str_len_PS))
        Label31.Location = New Point(1075, CInt(287 + str_len_PS))

        ' Each streamer and its lead-in line share one Y1, so both must change together or the
        ' streamer comes apart from its lead-in. With scl_add_d = 4 both get 297.
        LineShape83.Y1 = CInt(293 + scl_add_d)
        LineShape87.Y1 = CInt(293 + scl_add_d)
        ' Head ovals sit at X 348 and move with scl_add_d, not with str_len_PS.
        OvalShape41.Location = New Point(348, CInt(290 + scl_add_d))

        LineShape84.Y2 = CInt(299 + 4 + str_len_PS)
        OvalShape38.Location = New Point(1060, CInt(300 + str_len_PS))
        Label32.Location = New Point(1075, CInt(297 + str_len_PS))

        LineShape84.Y1 = CInt(303 + scl_add_d)
        LineShape88.Y1 = CInt(303 + scl_add_d)
        OvalShape42.Location = New Point(348, CInt(300 + scl_add_d))

        LineShape1.Y2 = CInt(309 + 4 + str_len_PS)
        OvalShape1.Location = New Point(1060, CInt(310 + str_len_PS))
        Label33.Location = New Point(1075, CInt(307 + str_len_PS))

        LineShape1.Y1 = CInt(313 + scl_add_d)
        LineShape43.Y1 = CInt(313 + scl_add_d)
        OvalShape21.Location = New Point(348, CInt(310 + scl_add_d))

        LineShape2.Y2 = CInt(319 + 4 + str_len_PS)
        OvalShape2.Location = New Point(1060, CInt(320 + str_len_PS))
        Label34.Location = New Point(1075, CInt(317 + str_len_PS))

        LineShape2.Y1 = CInt(323 + scl_add_d)
        LineShape44.Y1 = CInt(323 + scl_add_d)
        OvalShape22.Location = New Point(348, CInt(320 + scl_add_d))

        LineShape3.Y2 = CInt(329 + 4 + str_len_PS)
        OvalShape3.Location = New Point(1060, CInt(330 + str_len_PS))
        Label35.Location = New Point(1075, CInt(327 + str_len_PS))

        LineShape3.Y1 = CInt(333 + scl_add_d)
        LineShape45.Y1 = CInt(333 + scl_add_d)
        OvalShape23.Location = New Point(348, CInt(330 + scl_add_d))

        LineShape4.Y2 = CInt(339 + 4 + str_len_PS)
        OvalShape4.Location = New Point(1060, CInt(340 + str_len_PS))
        Label36.Location = New Point(1075, CInt(337 + str_len_PS))

        LineShape4.Y1 = CInt(343 + scl_add_d)
        LineShape46.Y1 = CInt(343 + scl_add_d)
        OvalShape24.Location = New Point(348, CInt(340 + scl_add_d))

        LineShape5.Y2 = CInt(349 + 4 + str_len_PS)
        OvalShape5.Location = New Point(1060, CInt(350 + str_len_PS))
        Label37.Location = New Point(1075, CInt(347 + str_len_PS))

        LineShape5.Y1 = CInt(353 + scl_add_d)
        Lineshape47.Y1 = CInt(353 + scl_add_d)
        OvalShape25.Location = New Point(348, CInt(350 + scl_add_d))

        LineShape6.Y2 = CInt(359 + 4 + str_len_PS)
        OvalShape6.Location = New Point(1060, CInt(360 + str_len_PS))
        Label38.Location = New Point(1075, CInt(357 + str_len_PS))

        LineShape6.Y1 = CInt(363 + scl_add_d)
        LineShape48.Y1 = CInt(363 + scl_add_d)
        OvalShape26.Location = New Point(348, CInt(360 + scl_add_d))

        LineShape7.Y2 = CInt(369 + 4 + str_len_PS)
        OvalShape7.Location = New Point(1060, CInt(370 + str_len_PS))
        Label39.Location = New Point(1075, CInt(367 + str_len_PS))

        LineShape7.Y1 = CInt(373 + scl_add_d)
        LineShape49.Y1 = CInt(373 + scl_add_d)
        OvalShape27.Location = New Point(348, CInt(370 + scl_add_d))

        ' The rows from here to LineShape10 use their own base values instead of a steady step of
        ' 10, so edit each row with its own numbers rather than copying a neighbour's.
        LineShape8.Y2 = CInt(380 + 4 + str_len_PS)
        OvalShape8.Location = New Point(1060, CInt(381 + str_len_PS))
        Label40.Location = New Point(1075, CInt(377 + str_len_PS))

        LineShape8.Y1 = CInt(384 + scl_add_d)
        LineShape50.Y1 = CInt(384 + scl_add_d)
        OvalShape28.Location = New Point(348, CInt(381 + scl_add_d))

        LineShape98.Y2 = CInt(385 + 4 + str_len_PS)
        OvalShape20.Location = New Point(1060, CInt(386 + str_len_PS))
        Label61.Location = New Point(1075, CInt(383 + str_len_PS))

        LineShape98.Y1 = CInt(389 + scl_add_d)
        LineShape99.Y1 = CInt(389 + scl_add_d)
        OvalShape48.Location = New Point(348, CInt(387 + scl_add_d))

        LineShape9.Y2 = CInt(390 + 4 + str_len_PS)
        OvalShape9.Location = New Point(1060, CInt(392 + str_len_PS))
        Label41.Location = New Point(1075, CInt(387 + str_len_PS))

        LineShape9.Y1 = CInt(394 + scl_add_d)
        LineShape51.Y1 = CInt(394 + scl_add_d)
        OvalShape29.Location = New Point(348, CInt(392 + scl_add_d))

        LineShape10.Y2 = CInt(399 + 4 + str_len_PS)
        OvalShape10.Location = New Point(1060, CInt(401 + str_len_PS))
        Label42.Location = New Point(1075, CInt(397 + str_len_PS))

        LineShape10.Y1 = CInt(403 + scl_add_d)
        LineShape52.Y1 = CInt(403 + scl_add_d)
        OvalShape30.Location = New Point(348, CInt(401 + scl_add_d))

        LineShape11.Y2 = CInt(409 + 4 + str_len_PS)
        OvalShape11.Location = New Point(1060, CInt(410 + str_len_PS))
        Label43.Location = New Point(1075, CInt(407 + str_len_PS))

        LineShape11.Y1 = CInt(413 + scl_add_d)
        LineShape53.Y1 = CInt(413 + scl_add_d)
        OvalShape31.Location = New Point(348, CInt(410 + scl_add_d))

        LineShape12.Y2 = CInt(419 + 4 + str_len_PS)
        OvalShape12.Location = New Point(1060, CInt(420 + str_len_PS))
        Label44.Location = New Point(1075, CInt(417 + str_len_PS))

        LineShape12.Y1 = CInt(423 + scl_add_d)
        LineShape54.Y1 = CInt(423 + scl_add_d)
        OvalShape32.Location = New Point(348, CInt(420 + scl_add_d))

        LineShape13.Y2 = CInt(429 + 4 + str_len_PS)
        OvalShape13.Location = New Point(1060, CInt(430 + str_len_PS))
        Label45.Location = New Point(1075, CInt(427 + str_len_PS))

        LineShape13.Y1 = CInt(433 + scl_add_d)
        LineShape55.Y1 = CInt(433 + scl_add_d)
        OvalShape33.Location = New Point(348, CInt(430 + scl_add_d))

        LineShape14.Y2 = CInt(439 + 4 + str_len_PS)
        OvalShape14.Location = New Point(1060, CInt(440 + str_len_PS))
        Label46.Location = New Point(1075, CInt(437 + str_len_PS))

        LineShape14.Y1 = CInt(443 + scl_add_d)
        LineShape56.Y1 = CInt(443 + scl_add_d)
        OvalShape34.Location = New Point(348, CInt(440 + scl_add_d))

        LineShape15.Y2 = CInt(449 + 4 + str_len_PS)
        OvalShape15.Location = New Point(1060, CInt(450 + str_len_PS))
        Label47.Location = New Point(1075, CInt(447 + str_len_PS))

        LineShape15.Y1 = CInt(453 + scl_add_d)
        LineShape57.Y1 = CInt(453 + scl_add_d)
        OvalShape35.Location = New Point(348, CInt(450 + scl_add_d))

        LineShape16.Y2 = CInt(459 + 4 + str_len_PS)
        OvalShape16.Location = New Point(1060, CInt(460 + str_len_PS))
        Label48.Location = New Point(1075, CInt(457 + str_len_PS))

        LineShape16.Y1 = CInt(463 + scl_add_d)
        LineShape58.Y1 = CInt(463 + scl_add_d)
        OvalShape36.Location = New Point(348, CInt(460 + scl_add_d))

        LineShape85.Y2 = CInt(469 + 4 + str_len_PS)
        OvalShape39.Location = New Point(1060, CInt(470 + str_len_PS))
        Label49.Location = New Point(1075, CInt(467 + str_len_PS))

        LineShape85.Y1 = CInt(473 + scl_add_d)
        LineShape89.Y1 = CInt(473 + scl_add_d)
        OvalShape43.Location = New Point(348, CInt(470 + scl_add_d))

        LineShape86.Y2 = CInt(479 + 4 + str_len_PS)
        OvalShape40.Location = New Point(1060, CInt(480 + str_len_PS))
        Label50.Location = New Point(1075, CInt(477 + str_len_PS))

        LineShape86.Y1 = CInt(483 + scl_add_d)
        LineShape90.Y1 = CInt(483 + scl_add_d)
        OvalShape44.Location = New Point(348, CInt(480 + scl_add_d))

    End Sub
    ''' <summary>
    ''' Hides both door groups together with their current-value inputs: TextBox2 with Label13 and
    ''' Label14 for one, TextBox5 with Label18 and Label19 for the other. Show_Doors never makes
    ''' these inputs visible again, so the Feather and Obstr subs have to run afterwards to bring
    ''' back the right ones.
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
    Sub Show_Doors()
        ' Only the obstruction side gets its extra lines: LineShape25, 31 and 32 when Obstr_SB is
        ' checked, and LineShape34, 38 and 39 when Obstr_PS is checked. RectangleShape5 with
        ' LineShape17 and 19, and RectangleShape7 with LineShape18 and 20, are the door bodies
        ' shown in every branch.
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

            ' Clears the SB-side extras and the TextBox2 input, which may still be visible from an
            ' earlier SB selection.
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
    ''' Acts only when Obstr_PS is checked; otherwise nothing changes. It hides the PS CPA box and
    ''' shows the NumericUpDown2 feather set.
    ''' </summary>
    Sub For_SB_Feather_Only()
        If Obstr_PS.Checked Then
            'Obstruction
            CPA_ValueBox_PS.Visible = False
            Label21.Visible = False

            'Feather_fwd
            TextBox8.Visible = True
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
    ''' Branches on the feather side. When the feather also lies on SB, the SB CPA box and TextBox2
    ''' show and every feather input is hidden. When the feather is on PS, the CPA box is hidden and
    ''' the NumericUpDown1 set shows instead (TextBox7, TextBox9, TextBox10). With neither checked,
    ''' nothing changes.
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
    ''' Same pattern for PS. A feather on PS shows CPA_ValueBox_PS and TextBox5. A feather on SB
    ''' hides them and shows the NumericUpDown2 set (TextBox8, TextBox11, TextBox12). With neither
    ''' checked, nothing changes.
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
    ''' Branches on the obstruction side instead of the feather side. Each branch touches only its
    ''' own side's CPA box, so the other side's CPA box keeps its state.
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
            ' The NumericUpDown2 set and TextBox5 are not touched in this branch.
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
    ''' In this sub and the three above it, the NumericUpDown1 set appears only with the obstruction
    ''' on SB, and the NumericUpDown2 set only with the obstruction on PS.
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
