' Reacts to the speed, length, feather-angle and side controls of the form. It recomputes two sine
' projections and redraws a shape-based diagram for the starboard (SB) or port (PS) side. The
' speed, length and feather handlers share the fields ang, radians, current, Speed and
' FeatherVector, show their results in Label53 and Label52, and then call StreamerDist_X. The
' obstruction handlers choose which side's labels, text boxes and line shapes are visible. The
' feather handlers move the streamer and barovane drawings and shift two line ends by a
' whole-pixel offset. Setting a feather box's Checked from code raises its CheckedChanged handler
' when the state changes, so the side handlers chain into the feather handlers.
#Region " Imports "

Imports System.Drawing.Color
Imports System.Drawing.Drawing2D
Imports System.Drawing.Graphics
Imports System.Drawing.Imaging
Imports System.Runtime.InteropServices
Imports Microsoft.Win32

#End Region

#Region " Public Class Form1 "
Partial Public Class form1
    Inherits System.Windows.Forms.Form

#Region " Info Boxes "


    ''' <summary>
    ''' Only sets Visible to False, for the CPA value boxes, NumericUpDown1, NumericUpDown2,
    ''' TextBox1 to TextBox12, their labels and two groups of six line shapes. Nothing is shown
    ''' again here. LineShape22, LineShape23, Label22 and Label23 are left as they are, so a caller
    ''' that wants a side back has to show it itself.
    ''' </summary>
    Public Sub Hiding_Info_Boxes()

        CPA_ValueBox_PS.Visible = False
        Label20.Visible = False
        Label21.Visible = False
        TextBox8.Visible = False
        Label58.Visible = False

        Label28.Visible = False
        TextBox11.Visible = False
        TextBox12.Visible = False
        TextBox5.Visible = False
        Label19.Visible = False
        Label18.Visible = False
        NumericUpDown2.Visible = False
        Label30.Visible = False
        Label63.Visible = False

        CPA_ValueBox_SB.Visible = False
        Label15.Visible = False
        Label16.Visible = False
        TextBox7.Visible = False
        Label59.Visible = False

        Label27.Visible = False
        TextBox9.Visible = False
        TextBox10.Visible = False
        TextBox2.Visible = False
        Label13.Visible = False
        Label14.Visible = False
        NumericUpDown1.Visible = False
        Label29.Visible = False
        Label62.Visible = False

        TextBox1.Visible = False
        TextBox3.Visible = False
        Label12.Visible = False
        Label10.Visible = False
        Label24.Visible = False

        TextBox6.Visible = False
        TextBox4.Visible = False
        Label17.Visible = False
        Label25.Visible = False
        Label11.Visible = False

        ' In each group of six, the first three lines belong to the starboard obstruction layout
        ' and the last three to the port one. LineShape24, 27 and 28 are shown by
        ' Obstr_SB_CheckedChanged and LineShape33, 36 and 37 by Obstr_PS_CheckedChanged.
        LineShape24.Visible = False
        LineShape28.Visible = False
        LineShape27.Visible = False
        LineShape33.Visible = False
        LineShape36.Visible = False
        LineShape37.Visible = False

        ' LineShape26, 29 and 30 are the starboard lines that Obstr_SB_CheckedChanged shows;
        ' LineShape35, 40 and 41 are their port counterparts.
        LineShape26.Visible = False
        LineShape30.Visible = False
        LineShape29.Visible = False
        LineShape35.Visible = False
        LineShape41.Visible = False
        LineShape40.Visible = False


    End Sub
#End Region
   
#Region " Towing Speed "

    Private Sub FeatherValue_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles FeatherValue.GotFocus

    End Sub

    ''' <summary>
    ''' Recomputes only the speed component; FeatherVector and the streamer drawing are left alone.
    ''' A speed of 5 at a feather of 30 gives Sin(0.5236) * 5 = 2.5, shown as 2.50.
    ''' </summary>
    Private Sub NumericUpDown3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown3.ValueChanged

        ' Speed, ang, radians and current are not declared in these handlers, so they hold
        ' form-wide state, and each handler overwrites them before reading them.
        Speed = NumericUpDown3.Value

        ang = FeatherValue.Value  'angle is in degree not in radians! must convert it
        ' π/180 is 0.017453292519943295, so 30 degrees gives 0.5236 radians.
        radians = ang * (Math.PI / 180) ' convert an angle from degree to radians

        ' Sine is used, so a feather of 0 gives 0 and a feather of 90 gives the full speed.
        current = Math.Sin(radians) * Speed ' the real value of towing speed on the new direction

        ' Rounding to two decimals affects only the label; current keeps its full precision.
        Label53.Text = FormatNumber(current, 2)

    End Sub
#End Region

#Region " Feather "


    ''' <summary>
    ''' Recomputes the sideways offset of streamer plus lead-in at the current feather angle, then
    ''' lets StreamerDist_X redraw from the new lengths. A streamer of 6000 with a lead-in of 200 at
    ''' feather 30 gives Sin(0.5236) * 6200 = 3100, shown with no decimals.
    ''' </summary>
    Private Sub Streamer_L_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Streamer_L.ValueChanged


        Dim Streamer_Length As Double
        Dim Leadin_Length As Double


        Streamer_Length = Streamer_L.Value
        Leadin_Length = Leadin_L.Value

        ang = FeatherValue.Value  'angle is in degree not in radians! must convert it
        radians = ang * (Math.PI / 180) ' convert an angle from degree to radians

        ' The two lengths are added before projecting, so a zero in either box still projects the
        ' other one.
        FeatherVector = Math.Sin(radians) * (Streamer_Length + Leadin_Length) ' the StreamerLength projected from feather roatation centre to the TowingDirection of the vessel

        Label52.Text = FormatNumber(FeatherVector, 0)


        ' Runs on every length change, even at feather 0 when FeatherVector is 0.
        StreamerDist_X()


    End Sub

    ''' <summary>
    ''' Keep its arithmetic the same as Streamer_L_ValueChanged and FeatherValue_ValueChanged, which
    ''' compute the same offset.
    ''' </summary>
    Private Sub Leadin_L_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Leadin_L.ValueChanged


        ' The colour is set only when the value rises above zero; going back to zero leaves it
        ' cyan.
        If Leadin_L.Value > 0 Then Leadin_L.BackColor = CYAN


        Dim Streamer_Length As Double
        Dim Leadin_Length As Double


        Streamer_Length = Streamer_L.Value
        Leadin_Length = Leadin_L.Value

        ang = FeatherValue.Value  'angle is in degree not in radians! must convert it
        radians = ang * (Math.PI / 180) ' convert an angle from degree to radians

        FeatherVector = Math.Sin(radians) * (Streamer_Length + Leadin_Length) ' the StreamerLength projected from feather roatation centre to the TowingDirection of the vessel

        Label52.Text = FormatNumber(FeatherVector, 0)


        StreamerDist_X()

  
    End Sub

    ''' <summary>
    ''' Only redraws; the separation value does not enter the feather projection.
    ''' </summary>
    Private Sub Sep_Line_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sep_Line.ValueChanged

        StreamerDist_X()


    End Sub

    ''' <summary>
    ''' One handler serves Spur_Line, NumericUpDown1 and NumericUpDown2, so a change to any of the
    ''' three triggers the same StreamerDist_X redraw.
    ''' </summary>
    Private Sub Spur_Line_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Spur_Line.ValueChanged, NumericUpDown1.ValueChanged, NumericUpDown2.ValueChanged

        StreamerDist_X()


    End Sub
  
    ''' <summary>
    ''' Lays out the diagram for a starboard obstruction by showing the starboard boxes, labels and
    ''' lines and hiding the port ones. It never reads Obstr_SB.Checked, so unchecking applies the
    ''' same layout. A streamer count of 0 matches neither branch and changes nothing.
    ''' </summary>
    Private Sub Obstr_SB_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Obstr_SB.CheckedChanged


        ' A single streamer hides the doors and more than one shows them. Apart from that, both
        ' branches end with the same starboard items visible and the same port items hidden.
        If Streamer_No.Value = 1 Then

            TextBox1.Visible = True
            TextBox3.Visible = True
            Label10.Visible = True
            Label24.Visible = True
            Label12.Visible = True

            LineShape22.Visible = True
            LineShape24.Visible = True
            LineShape27.Visible = True
            LineShape28.Visible = True
            LineShape137.Visible = True
            OvalShape47.Visible = True

            Label10.Visible = True
            Label24.Visible = True
            Label12.Visible = True

            CPA_ValueBox_SB.Visible = True
            LineShape26.Visible = True
            LineShape29.Visible = True
            LineShape30.Visible = True
            Label15.Visible = True
            Label16.Visible = True
            Hide_Doors()

            Label23.Visible = False
            LineShape23.Visible = False
            LineShape33.Visible = False
            LineShape36.Visible = False
            LineShape37.Visible = False
            LineShape34.Visible = False
            LineShape38.Visible = False
            LineShape39.Visible = False
            LineShape35.Visible = False
            LineShape40.Visible = False
            LineShape41.Visible = False
            TextBox4.Visible = False
            TextBox5.Visible = False
            TextBox6.Visible = False
            CPA_ValueBox_PS.Visible = False
            Label11.Visible = False
            Label25.Visible = False
            Label17.Visible = False
            Label18.Visible = False
            Label19.Visible = False
            Label20.Visible = False
            Label21.Visible = False

        ElseIf Streamer_No.Value > 1 Then

            TextBox1.Visible = True
            TextBox3.Visible = True
            CPA_ValueBox_SB.Visible = True
            LineShape26.Visible = True
            LineShape29.Visible = True
            LineShape30.Visible = True
            Label15.Visible = False
            Label16.Visible = False
            Label10.Visible = True
            Label24.Visible = True
            Label12.Visible = True

            LineShape22.Visible = True
            LineShape24.Visible = True
            LineShape27.Visible = True
            LineShape28.Visible = True
            LineShape137.Visible = True
            OvalShape47.Visible = True

            Label10.Visible = True
            Label24.Visible = True
            Label12.Visible = True

            Label15.Visible = True
            Label16.Visible = True

            Show_Doors()

            Label23.Visible = False
            LineShape23.Visible = False
            LineShape33.Visible = False
            LineShape36.Visible = False
            LineShape37.Visible = False
            LineShape34.Visible = False
            LineShape38.Visible = False
            LineShape39.Visible = False
            LineShape35.Visible = False
            LineShape40.Visible = False
            LineShape41.Visible = False
            TextBox4.Visible = False
            TextBox5.Visible = False
            TextBox6.Visible = False
            CPA_ValueBox_PS.Visible = False
            Label11.Visible = False
            Label25.Visible = False
            Label17.Visible = False
            Label18.Visible = False
            Label19.Visible = False
            Label20.Visible = False
            Label21.Visible = False

        End If


    End Sub


    ''' <summary>
    ''' Mirror of the starboard layout for a port obstruction. When Feather_PS is already checked,
    ''' it first enables FeatherValue and Streamer_No and colours them PaleGreen and Cyan. It
    ''' ignores Obstr_PS.Checked and does nothing for a count of 0.
    ''' </summary>
    Private Sub Obstr_PS_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Obstr_PS.CheckedChanged


        ' This test runs before the single-streamer branch checks Feather_PS. A box that was
        ' unchecked on entry therefore leaves FeatherValue and Streamer_No as they were.
        If Feather_PS.Checked = True Then

            FeatherValue.Enabled = True
            FeatherValue.BackColor = PaleGreen
            Streamer_No.Enabled = True
            Streamer_No.BackColor = Cyan

        End If


        If Streamer_No.Value = 1 Then

            ' Checking Feather_PS here raises Feather_PS_CheckedChanged if it was unchecked.
            ' That handler moves the streamers before the layout below is applied.
            Feather_PS.Checked = True

            TextBox4.Visible = True
            TextBox6.Visible = True
            LineShape23.Visible = True
            LineShape33.Visible = True
            LineShape36.Visible = True
            LineShape37.Visible = True
            LineShape137.Visible = True
            OvalShape47.Visible = True
            Label11.Visible = True
            Label25.Visible = True
            Label17.Visible = True
            CPA_ValueBox_PS.Visible = True
            LineShape35.Visible = True
            LineShape40.Visible = True
            LineShape41.Visible = True
            Label20.Visible = True
            Label21.Visible = True


            Hide_Doors()

            ' Hides every starboard item, including Label22 and LineShape22, which Obstr_SB_Click
            ' shows again.
            Label22.Visible = False
            LineShape22.Visible = False
            LineShape24.Visible = False
            LineShape27.Visible = False
            LineShape28.Visible = False
            LineShape25.Visible = False
            LineShape31.Visible = False
            LineShape32.Visible = False
            LineShape26.Visible = False
            LineShape29.Visible = False
            LineShape30.Visible = False
            TextBox1.Visible = False
            TextBox2.Visible = False
            TextBox3.Visible = False
            CPA_ValueBox_SB.Visible = False
            Label10.Visible = False
            Label24.Visible = False
            Label12.Visible = False
            Label13.Visible = False
            Label14.Visible = False
            Label15.Visible = False
            Label16.Visible = False

        ElseIf Streamer_No.Value > 1 Then

            TextBox4.Visible = True
            TextBox6.Visible = True
            CPA_ValueBox_PS.Visible = True
            LineShape35.Visible = True
            LineShape40.Visible = True
            LineShape41.Visible = True
            Label20.Visible = True
            Label21.Visible = True
            LineShape23.Visible = True
            LineShape33.Visible = True
            LineShape36.Visible = True
            LineShape37.Visible = True
            LineShape137.Visible = True
            OvalShape47.Visible = True
            Label11.Visible = True
            Label25.Visible = True
            Label17.Visible = True

            Show_Doors()

            Label22.Visible = False
            LineShape22.Visible = False
            LineShape24.Visible = False
            LineShape27.Visible = False
            LineShape28.Visible = False
            LineShape25.Visible = False
            LineShape31.Visible = False
            LineShape32.Visible = False
            LineShape26.Visible = False
            LineShape29.Visible = False
            LineShape30.Visible = False
            TextBox1.Visible = False
            TextBox2.Visible = False
            TextBox3.Visible = False
            CPA_ValueBox_SB.Visible = False
            Label10.Visible = False
            Label24.Visible = False
            Label12.Visible = False
            Label13.Visible = False
            Label14.Visible = False
            Label15.Visible = False
            Label16.Visible = False

        End If


    End Sub

    ''' <summary>
    ''' Click handler that works alongside Obstr_SB_CheckedChanged. It rejects the click when no
    ''' streamers are deployed and sets up the starboard feather controls by streamer count. It
    ''' shows the result labels when either side is feathered and hands the timers to the starboard
    ''' side.
    ''' </summary>
    Private Sub Obstr_SB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Obstr_SB.Click

        ' Unchecking here raises Obstr_SB_CheckedChanged again, and with a count of 0 that handler
        ' matches neither branch. The rest of this method still runs after the message box, so
        ' Timer1 is started. Style 64 shows the information icon.
        If Streamer_No.Value = 0 Then
            Obstr_SB.Checked = False
            MsgBox("Before calling an Obstruction" & vbCr & "you need to deployed some streamers...", 64, "Streamers Missing...")

        ElseIf Streamer_No.Value = 1 Then
            ' Checking Feather_SB raises Feather_SB_CheckedChanged if it was unchecked. The box
            ' is then disabled, so a single streamer cannot be switched off starboard feathering.
            Feather_SB.Checked = True
            ' A single streamer hides the second starboard info box, its NumericUpDown1 and their
            ' labels.
            NumericUpDown1.Visible = False
            TextBox2.Visible = False
            Feather_SB.Enabled = False
            Label29.Visible = False
            Label62.Visible = False
            TextBox2.Visible = False
            Label13.Visible = False
            Label14.Visible = False


        ElseIf Streamer_No.Value > 1 Then
            ' With several streamers both feather boxes and the angle are enabled, and
            ' Obstr_and_Feather_on_SB takes over the layout. Feather_SB is not checked from here.
            TextBox2.Visible = True
            Label13.Visible = True
            Label14.Visible = True

            Feather_SB.Enabled = True
            Feather_PS.Enabled = True
            FeatherValue.Enabled = True

            Obstr_and_Feather_on_SB()

        End If


        ' Evaluated after the branch above, so a Feather_SB just checked for a single streamer
        ' already counts.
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

        ' Starts Timer1, stops Timer2, shows the starboard Label22 and parks Label23 at x = -30,
        ' height 635. Obstr_PS_Click does the mirror image, parking Label22 at height 120.
        Timer1.Enabled = True
        Label22.Visible = True
        LineShape22.Visible = True
        Timer2.Enabled = False
        Label23.Location = New Point(-30, 635)

    End Sub

    ''' <summary>
    ''' Port mirror of Obstr_SB_Click. NumericUpDown2, TextBox5, Label18, Label19, Label30 and
    ''' Label63 take the place of their starboard counterparts.
    ''' </summary>
    Private Sub Obstr_PS_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Obstr_PS.Click

        If Streamer_No.Value = 0 Then
            Obstr_PS.Checked = False
            MsgBox("Before calling an Obstruction" & vbCr & "you need to deployed some streamers...", 64, "Streamers Missing...")

        ElseIf Streamer_No.Value = 1 Then

            ' Checking Feather_PS raises Feather_PS_CheckedChanged if it was unchecked. Disabling
            ' the box then keeps a single streamer port-feathered.
            Feather_PS.Checked = True
            NumericUpDown2.Visible = False
            TextBox5.Visible = False
            Feather_PS.Enabled = False
            Label30.Visible = False
            Label63.Visible = False
            TextBox5.Visible = False
            Label18.Visible = False
            Label19.Visible = False
            Feather_PS.Enabled = False


        ElseIf Streamer_No.Value > 1 Then


            TextBox5.Visible = True
            Label18.Visible = True
            Label19.Visible = True

            Feather_SB.Enabled = True
            Feather_PS.Enabled = True
            FeatherValue.Enabled = True

            Obstr_and_Feather_on_PS()

        End If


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

        ' Hands the timers to the port side: Timer2 starts, Timer1 stops and Label22 is parked at
        ' x = -30. LineShape23 is not shown here; Obstr_PS_CheckedChanged shows it.
        Timer2.Enabled = True
        Label23.Visible = True
        Timer1.Enabled = False
        Label22.Location = New Point(-30, 120)

    End Sub

    ''' <summary>
    ''' Recomputes both projections for the new angle and redraws through StreamerDist_X. It then
    ''' picks how the streamers and barovanes move from which obstruction and feather boxes are
    ''' checked, and finally redraws the tail buoy lines.
    ''' </summary>
    Private Sub FeatherValue_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles FeatherValue.ValueChanged

        ' calculate the towing speed while rudder is on
        Speed = NumericUpDown3.Value

        ang = FeatherValue.Value  'angle is in degree not in radians! must convert it
        radians = ang * (Math.PI / 180) ' convert an angle from degree to radians

        current = Math.Sin(radians) * Speed ' the real value of towing speed on the new direction

        Label53.Text = FormatNumber(current, 2)


        ' Calculate the streamer Component along the centreline

        Dim Streamer_Length As Double
        Dim Leadin_Length As Double


        Streamer_Length = Streamer_L.Value
        Leadin_Length = Leadin_L.Value

        ' Recomputed from the same FeatherValue as above, so both projections use one angle.
        ang = FeatherValue.Value  'angle is in degree not in radians! must convert it
        radians = ang * (Math.PI / 180) ' convert an angle from degree to radians

        FeatherVector = Math.Sin(radians) * (Streamer_Length + Leadin_Length) ' the StreamerLength projected from feather centre to the direction of the vessel

        Label52.Text = FormatNumber(FeatherVector, 0)

        StreamerDist_X()

        ' The streamers move toward the checked feather side. The barovanes use Barovane_Move when
        ' the obstruction is on that same side and Barovane_Move_Inverse when it is on the other
        ' side. For example, Obstr_SB with Feather_PS at 10 calls Streamer_Move_PS and
        ' Barovane_Move_Inverse. Obstr_SB is tested first, so with every box checked the starboard
        ' pair wins. A value above 0 with no checked pair, or any value below 0, moves nothing.
        If FeatherValue.Value = 0 Then

            ' A feather of 0 calls Feather_Nil, whichever boxes are checked.
            Feather_Nil()
            Barovane_Move()

        ElseIf FeatherValue.Value > 0 And Obstr_SB.Checked = True And Feather_SB.Checked = True Then

            Streamer_Move_SB()
            Barovane_Move()

        ElseIf FeatherValue.Value > 0 And Obstr_PS.Checked = True And Feather_PS.Checked = True Then

            Streamer_Move_PS()
            Barovane_Move()

        ElseIf FeatherValue.Value > 0 And Obstr_SB.Checked = True And Feather_PS.Checked = True Then

            Streamer_Move_PS()
            Barovane_Move_Inverse()

        ElseIf FeatherValue.Value > 0 And Obstr_PS.Checked = True And Feather_SB.Checked = True Then

            Streamer_Move_SB()
            Barovane_Move_Inverse()

        End If

        ' tail buoy movements
        TailBuoy_DistLines()


    End Sub


    ''' <summary>
    ''' Moves the streamer drawing to starboard and shifts the LineShape26 end and the LineShape35
    ''' start up by Buoy_Shift. The streamer and barovane move runs on both check and uncheck; only
    ''' the line shift waits for Feather_SB to be checked.
    ''' </summary>
    Private Sub Feather_SB_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Feather_SB.CheckedChanged

        ' Buoy_Shift below is a whole pixel offset, rounded half to even. A feather of 10 gives
        ' 32.5, stored as 32.
        Dim Streamer_Count As Integer
        ' read features value of the numericupdown

        Dim Buoy_Shift As Integer = (FeatherValue.Value * 3.25)

        ' Head_Shift is not declared here and is not read by this handler; a feather of 10 stores
        ' 4.
        Head_Shift = FeatherValue.Value * 0.4

        ' Same pairing as FeatherValue_ValueChanged. A starboard obstruction uses Barovane_Move
        ' and a port one uses Barovane_Move_Inverse. With neither obstruction checked, nothing
        ' moves.
        If Obstr_SB.Checked = True Then

            Streamer_Move_SB()
            Barovane_Move()

        ElseIf Obstr_PS.Checked = True Then

            Streamer_Move_SB()
            Barovane_Move_Inverse()

        End If


        ' Assigning to an Integer makes the Select Case compare whole streamer counts.
        Streamer_Count = Streamer_No.Value

        ' Both lines shift by the same Buoy_Shift, so for a given streamer count the gap between
        ' LineShape26.Y2 and LineShape35.Y1 stays fixed. Six streamers at feather 10 give 360 - 32
        ' = 328 and 416 - 32 = 384. Unchecking skips this block and leaves the lines where they
        ' were last set.
        If Feather_SB.Checked = True Then

            ' Only streamer counts 1 to 20 have a case; any other count
            ' leaves both lines unchanged. From two streamers up, each added streamer moves one
            ' base by 9 to 11 px, alternating: odd counts raise the LineShape26 end, even counts
            ' lower the LineShape35 start.
            Select Case Streamer_Count

                ' At feather 0 the gap between the two line ends is 3 px for one streamer, then
                ' 16, 27 and 36. After that it grows by 10 per streamer, reaching 196 at Case 20.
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

        End If
    End Sub

    ''' <summary>
    ''' Port mirror of Feather_SB_CheckedChanged with the same base values, but Buoy_Shift is added,
    ''' so both line ends move down. Six streamers at feather 10 give 360 + 32 = 392 and 416 + 32 =
    ''' 448, keeping the same 56 px gap as on starboard.
    ''' </summary>
    Private Sub Feather_PS_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Feather_PS.CheckedChanged

        Head_Shift = FeatherValue.Value * 0.4

        Dim Streamer_Count As Integer

        ' Rounded half to even as on starboard: a feather of 5 gives 16.25, stored as 16.
        Dim Buoy_Shift As Integer = (FeatherValue.Value * 3.25)

        ' Streamer_Move_PS runs for either obstruction side, with Barovane_Move_Inverse when the
        ' obstruction is starboard. This also runs on uncheck.
        If Obstr_PS.Checked = True Then

            Streamer_Move_PS()
            Barovane_Move()

        ElseIf Obstr_SB.Checked = True Then

            Streamer_Move_PS()
            Barovane_Move_Inverse()

        End If


        Streamer_Count = Streamer_No.Value

        ' Only a check moves the lines. Unchecking leaves them wherever the last feather handler
        ' put them, which may be the starboard-shifted positions.
        If Feather_PS.Checked = True Then

            ' Keep this table in step with the starboard one; only the sign of Buoy_Shift differs,
            ' and counts outside 1 to 20 again change nothing.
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

    End Sub

  
#End Region



End Class
#End Region
