Imports System
Imports Microsoft.VisualBasic.FileIO
Imports Microsoft.VisualBasic
Imports Microsoft.Win32
Imports System.Math
Imports Microsoft.VisualBasic.PowerPacks
Partial Public Class form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents AnchoringToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KPIToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KPIToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SearchingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PatternToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WilliamsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Runs when the form loads; its sender and e are passed on to the menu handlers below.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Each of these locals is reloaded from its control before each of the three calculations
        ' below. The calculations run before the saved defaults are restored further down, so they
        ' use whatever the controls hold at this point.
        Dim Leadin_Length As Double
        Dim Feather_Radians As Double
        Dim Feather_Angle As Double
        Dim Streamer_Length As Double

        '#############################################################################################
        '
        '############################### Feather Vector Scaling  ###################################
        '
        '#############################################################################################
        '
        Streamer_Length = Me.Streamer_L.Value
        Leadin_Length = Me.Leadin_L.Value
        Feather_Angle = Me.FeatherValue.Value
        ' Degrees become radians because Math.Sin expects radians, so 5 × π/180 ≈ 0.0873.
        Feather_Radians = Feather_Angle * (PI / 180)
        ' This is the lateral offset of the streamer tail. For example, a 5° feather with 6000
        ' streamer and 400 lead-in gives sin(5°) × 6400 ≈ 557.8, which shows as 558. A negative
        ' feather gives a negative offset.
        FeatherVector = Math.Sin(Feather_Radians) * (Streamer_Length + Leadin_Length)
        ' FormatNumber with 0 digits rounds to whole units, so 557.8 shows as 558. FeatherVector
        ' and FeatherVector_LeadIn are not declared in this Sub, so their values outlive it.
        Me.Label52.Text = FormatNumber(FeatherVector, 0)

        ' These reads give the same values as above, because nothing between the two reads changes
        ' the controls.
        Leadin_Length = Me.Leadin_L.Value
        Feather_Angle = Me.FeatherValue.Value
        Feather_Radians = Feather_Angle * (PI / 180)
        ' This uses the lead-in only. With the same example, sin(5°) × 400 ≈ 34.9.
        FeatherVector_LeadIn = Math.Sin(Feather_Radians) * (Leadin_Length)

        Dim Towing_Speed As Double
        ' NumericUpDown3 is used as the towing speed. The product below is the part of that speed
        ' that lies across the feather angle.
        Towing_Speed = Me.NumericUpDown3.Value
        Feather_Angle = Me.FeatherValue.Value
        Feather_Radians = Feather_Angle * (PI / 180)
        Dim Cross_Current As Double
        ' The same sine is applied to NumericUpDown3 and shown to 2 decimals, so 100 at 5° shows
        ' 8.72.
        Cross_Current = Math.Sin(Feather_Radians) * Towing_Speed
        ' The 2-decimal format keeps small speeds readable, where the whole-unit format used for
        ' Label52 would round 8.72 to 9.
        Me.Label53.Text = FormatNumber(Cross_Current, 2)

        '#############################################################################################
        '
        '###############################  Load up CPA Data Sheets  ###################################
        '
        '#############################################################################################
        TabControl1.Visible = False
        ' Both buttons start hidden together with TabControl1. CPA_Click shows or hides all three
        ' at once, so they stay in step.
        Button1.Visible = False
        Button2.Visible = False

        Dim End_Date As Date
        End_Date = #12/31/2015#
        Dim Remaining_Days As TimeSpan
        ' Today and End_Date both fall at midnight, so Days is an exact count of whole days.
        Remaining_Days = End_Date.Subtract(System.DateTime.Today)
        Me.Text = "ClosePass_20   Demo 1.08"
        ' Days is negative only once today is past End_Date, so the last day itself still runs.
        If Remaining_Days.Days < 0 Then
            ' Chr(13) starts a new line in the message. The empty middle argument keeps the
            ' default message box style.
            MsgBox("This Demo 1.08 expired  " & End_Date & Chr(13) & _
                   "Contact: info@contact.example", _
                   , "ClosePass_20  Ver. Demo")
            ' Close does not leave this Sub, so the steps below still run after it.
            Me.Close()
        End If

        '####################################################################################
        '#                                                                                  #
        '#              Update Variables/Defaults with what was last time used             #
        '#                                                                                  #
        '####################################################################################

        If RegKeyExists("HKEY_CURRENT_USER\Software\CPA\Streamer_No") Then
            ' Each setting is applied only when its key exists. On a first run, or for any key
            ' never saved, the control keeps the value it already has.
            Streamer_No.Value = RegKeyRead("HKEY_CURRENT_USER\Software\CPA\Streamer_No")
        End If
        If RegKeyExists("HKEY_CURRENT_USER\Software\CPA\Streamer_L") Then
            Streamer_L.Value = RegKeyRead("HKEY_CURRENT_USER\Software\CPA\Streamer_L")
        End If
        If RegKeyExists("HKEY_CURRENT_USER\Software\CPA\Leadin_L") Then
            Leadin_L.Value = RegKeyRead("HKEY_CURRENT_USER\Software\CPA\Leadin_L")
        End If
        If RegKeyExists("HKEY_CURRENT_USER\Software\CPA\Spur_Line") Then
            Spur_Line.Value = RegKeyRead("HKEY_CURRENT_USER\Software\CPA\Spur_Line")
        End If
        If RegKeyExists("HKEY_CURRENT_USER\Software\CPA\Sep_Line") Then
            Sep_Line.Value = RegKeyRead("HKEY_CURRENT_USER\Software\CPA\Sep_Line")
        End If
        If RegKeyExists("HKEY_CURRENT_USER\Software\CPA\SuperWideTow") Then
            SuperWideTow.Value = RegKeyRead("HKEY_CURRENT_USER\Software\CPA\SuperWideTow")
        End If
        ' The key is named after the control itself. Button2_Click writes under the same name, so
        ' the two must be changed together.
        If RegKeyExists("HKEY_CURRENT_USER\Software\CPA\NumericUpDown3") Then
            NumericUpDown3.Value = RegKeyRead("HKEY_CURRENT_USER\Software\CPA\NumericUpDown3")
        End If

        ' FeatherValue is restored here and disabled at the end of this Sub. The restored value
        ' still reaches Button2_Click when defaults are saved.
        If RegKeyExists("HKEY_CURRENT_USER\Software\CPA\FeatherValue") Then
            FeatherValue.Value = RegKeyRead("HKEY_CURRENT_USER\Software\CPA\FeatherValue")
        End If

        '####################################################################################
        '#                                                                                  #
        '#              Set helideck position                                               #
        '#                                                                                  #
        '####################################################################################
        '
        Dim Helideck_Pos As String
        ' The stored text must equal one of the four values the helideck handlers save. Any other
        ' text leaves the menu and shapes as the designer set them.
        If RegKeyExists("HKEY_CURRENT_USER\Software\CPA\Helicopter") Then
            Helideck_Pos = RegKeyRead("HKEY_CURRENT_USER\Software\CPA\Helicopter")
            If (Helideck_Pos = "No") Then
                ' Calling the handler also saves the same value back to the registry.
                NoHelideckToolStripMenuItem1_Click(sender, e)
            End If
            ' These are separate If blocks, not ElseIf. Because the four texts differ, at most one
            ' handler runs.
            If (Helideck_Pos = "fw") Then
                ForcastleToolStripMenuItem1_Click(sender, e)
            End If
            If (Helideck_Pos = "mid") Then
                MidshipToolStripMenuItem1_Click(sender, e)
            End If
            If (Helideck_Pos = "aft") Then
                AftToolStripMenuItem1_Click(sender, e)
            End If
        End If
        Dim Ship_Color As String
        '####################################################################################
        '#                                                                                  #
        '#              Set ship colouring                                                  #
        '#                                                                                  #
        '####################################################################################
        '
        If RegKeyExists("HKEY_CURRENT_USER\Software\CPA\Color") Then
            Ship_Color = RegKeyRead("HKEY_CURRENT_USER\Software\CPA\Color")
            ' As with the helideck, any stored text other than these four leaves the colour and
            ' the check marks as they were.
            If (Ship_Color = "Blue") Then
                BlueShipToolStripMenuItem_Click(sender, e)
            End If
            If (Ship_Color = "Red") Then
                RedShipToolStripMenuItem_Click(sender, e)
            End If
            If (Ship_Color = "Green") Then
                GreenShipToolStripMenuItem_Click(sender, e)
            End If
            If (Ship_Color = "Black") Then
                BlackShipToolStripMenuItem_Click(sender, e)
            End If
        End If

        ' Label6 is set to its starting prompt each time the form loads.
        Me.Label6.Text = "Deploy Streamers"

        ' A negative X places both labels partly past the form's left edge. They are hidden just
        ' below in any case.
        Label22.Location = New Point(-30, 120)
        Label23.Location = New Point(-30, 635)

        ' This first group holds CPA_ValueBox_SB and NumericUpDown1. The group that starts with
        ' Label23 mirrors it with CPA_ValueBox_PS and NumericUpDown2, so a control added to one
        ' side usually needs its twin hidden too.
        Label22.Visible = False
        LineShape22.Visible = False
        LineShape24.Visible = False
        LineShape27.Visible = False
        LineShape28.Visible = False
        LineShape137.Visible = False
        OvalShape47.Visible = False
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
        NumericUpDown1.Visible = False
        Label29.Visible = False
        Label62.Visible = False
        TextBox7.Visible = False
        Label59.Visible = False
        Label27.Visible = False
        TextBox9.Visible = False
        TextBox10.Visible = False

        ' This is the mirror group, matched item by item with the one that starts with Label22.
        Label23.Visible = False
        LineShape23.Visible = False
        LineShape33.Visible = False
        LineShape36.Visible = False
        LineShape37.Visible = False
        LineShape137.Visible = False
        OvalShape47.Visible = False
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
        NumericUpDown2.Visible = False
        Label30.Visible = False
        Label63.Visible = False
        TextBox8.Visible = False
        Label58.Visible = False
        Label28.Visible = False
        TextBox11.Visible = False
        ' This is the TextBox12 field declared at the top of the class.
        TextBox12.Visible = False

        ' This is called only after the shapes above are hidden.
        Barovane_Start_Position()
        '####################################################################################
        '#                                                                                  #
        '#              Disable feather values                                              #
        '#                                                                                  #
        '####################################################################################
        '

        Feather_SB.Enabled = False
        ' Disabling these controls stops them from being edited, but it does not change their
        ' Value. Button2_Click still saves FeatherValue as it stands.
        Feather_PS.Enabled = False
        FeatherValue.Enabled = False

    End Sub

    Private Sub form1_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' The "&amp;" marks the Alt-key mnemonic. Button1 and Button2 follow the tab visibility, so
    ''' saving defaults is only reachable while the parameters are shown.
    ''' </summary>
    Private Sub CPA_Click(sender As Object, e As EventArgs) Handles CPA.Click
        '
        ' Hides/Shows the parameter tab control
        '
        If TabControl1.Visible = True Then
            ' The button text always names the action the next click will perform. It is toggled
            ' with TabControl1.Visible, which is the only state this method checks.
            Me.CPA.Text = "&Show Parameters"
            TabControl1.Visible = False
            Button1.Visible = False
            Button2.Visible = False
        Else
            Me.CPA.Text = "&Hide Parameters"
            TabControl1.Visible = True
            Button1.Visible = True
            Button2.Visible = True

        End If
    End Sub

    Private Sub RoT_Click(sender As Object, e As EventArgs) Handles RoT.Click, Towing.Click, AnchoringToolStripMenuItem.Click, SearchingToolStripMenuItem.Click
    End Sub

    Private Sub KPIToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles KPIToolStripMenuItem1.Click

        ' Show comes before the size and button changes, so these apply to the instance already on
        ' screen.
        RateOfTurn_1.Show()
        ' The size is set on every click, so a window the user has resized snaps back to 480 ×
        ' 600.
        RateOfTurn_1.Size = New System.Drawing.Size(480, 600)
        RateOfTurn_1.Button3.Show()
        RateOfTurn_1.Button3.Enabled = True
        ' Only Button3 is offered here. KPIToolStripMenuItem2 does the reverse, so whichever item
        ' was chosen last decides which button shows.
        RateOfTurn_1.Button4.Visible = False
    End Sub

    Private Sub KPIToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles KPIToolStripMenuItem2.Click

        ' RateOfTurn_1 is referenced by name, not created with New, so both KPI items act on the
        ' same object and each one undoes the other's button choice.
        RateOfTurn_1.Show()
        RateOfTurn_1.Size = New System.Drawing.Size(480, 600)
        RateOfTurn_1.Button4.Show()
        RateOfTurn_1.Button4.Enabled = True
        ' Button3.Show and Button4.Show in the two handlers re-show whatever the other handler
        ' hid, so switching between items back and forth works.
        RateOfTurn_1.Button3.Visible = False
    End Sub

    Private Sub Print_Click(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' Only these eight values are saved here. Helideck and colour are saved at once by their own
    ''' menu handlers. The key names are the ones Form1_Load reads back.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        ' Each value is written as REG_SZ text. Form1_Load assigns what RegKeyRead returns
        ' straight back to Value, so the stored text must stay readable as that value.
        RegKeySave("HKEY_CURRENT_USER\Software\CPA\Streamer_No", Streamer_No.Value, "REG_SZ")
        RegKeySave("HKEY_CURRENT_USER\Software\CPA\Streamer_L", Streamer_L.Value, "REG_SZ")
        RegKeySave("HKEY_CURRENT_USER\Software\CPA\Leadin_L", Leadin_L.Value, "REG_SZ")
        RegKeySave("HKEY_CURRENT_USER\Software\CPA\Spur_Line", Spur_Line.Value, "REG_SZ")
        RegKeySave("HKEY_CURRENT_USER\Software\CPA\Sep_Line", Sep_Line.Value, "REG_SZ")
        RegKeySave("HKEY_CURRENT_USER\Software\CPA\SuperWideTow", SuperWideTow.Value, "REG_SZ")
        RegKeySave("HKEY_CURRENT_USER\Software\CPA\NumericUpDown3", NumericUpDown3.Value, "REG_SZ")
        RegKeySave("HKEY_CURRENT_USER\Software\CPA\FeatherValue", FeatherValue.Value, "REG_SZ")


        ' The message appears only after all eight writes have been made, one after another.
        MsgBox("Present Values are now set as default...", _
               MsgBoxStyle.Information, _
               "Parameter value...")

    End Sub

    Private Sub HelideckPosition_ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Helideck_PosToolStripMenuItem.Click

    End Sub

    ''' <summary>
    ''' The four helideck items act as one choice: exactly one stays checked, and the choice is
    ''' written to the registry at once.
    ''' </summary>
    Private Sub NoHelideckToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles NoHelideckToolStripMenuItem1.Click
        ' Exactly one of the four check marks is set, which matches what Form1_Load expects when
        ' it replays this handler.
        NoHelideckToolStripMenuItem1.Checked = True
        ForcastleToolStripMenuItem1.Checked = False
        MidshipToolStripMenuItem1.Checked = False
        AftToolStripMenuItem1.Checked = False

        ' The choice is saved before the shapes change, so the stored choice is the same whether
        ' or not the shapes update.
        RegKeySave("HKEY_CURRENT_USER\Software\CPA\Helicopter", _
                     "No", _
                     "REG_SZ")

        ' Only visibility changes here. The positions stay where the last placement left them,
        ' which is harmless because every placement handler sets them all again.
        OvalShape45.Visible = False
        OvalShape46.Visible = False
        LineShape95.Visible = False
        LineShape96.Visible = False
        LineShape97.Visible = False

    End Sub

    ''' <summary>
    ''' OvalShape46 sits 7 px right of and below OvalShape45. The lines sit at OvalShape45.X + 14, +
    ''' 18, and + 15 to + 18, so 103 gives 117, 121 and 118–121. Only X changes; Y stays as
    ''' designed.
    ''' </summary>
    Private Sub ForcastleToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ForcastleToolStripMenuItem1.Click
        NoHelideckToolStripMenuItem1.Checked = False
        ' The checks, the saved text "fw" and the shape positions must stay consistent with the
        ' "fw" branch in Form1_Load.
        ForcastleToolStripMenuItem1.Checked = True
        MidshipToolStripMenuItem1.Checked = False
        AftToolStripMenuItem1.Checked = False
        RegKeySave("HKEY_CURRENT_USER\Software\CPA\Helicopter", _
                     "fw", _
                     "REG_SZ")

        ' Y stays at 373 for OvalShape45 and 380 for OvalShape46 in all three placements. Only X
        ' moves.
        OvalShape45.Location = New System.Drawing.Point(103, 373)
        OvalShape46.Location = New System.Drawing.Point(110, 380)
        ' Setting X1 equal to X2 keeps LineShape95 and LineShape96 at a single X. Their Y ends
        ' keep the values set in the designer.
        LineShape95.X1 = 117
        LineShape95.X2 = 117
        LineShape96.X1 = 121
        LineShape96.X2 = 121
        LineShape97.X1 = 118
        LineShape97.X2 = 121

        ' All five shapes are shown again because NoHelideckToolStripMenuItem1_Click hides them.
        ' Each placement handler must re-show every one of them.
        OvalShape45.Visible = True
        OvalShape46.Visible = True
        LineShape95.Visible = True
        LineShape96.Visible = True
        LineShape97.Visible = True
    End Sub

    Private Sub MidshipToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles MidshipToolStripMenuItem1.Click
        NoHelideckToolStripMenuItem1.Checked = False
        ForcastleToolStripMenuItem1.Checked = False
        MidshipToolStripMenuItem1.Checked = True
        AftToolStripMenuItem1.Checked = False
        ' "mid" is the text Form1_Load compares against to replay this choice.
        RegKeySave("HKEY_CURRENT_USER\Software\CPA\Helicopter", _
                     "mid", _
                     "REG_SZ")

        ' This is the forecastle layout moved 80 px right (103 → 183), with the same offsets.
        OvalShape45.Location = New System.Drawing.Point(183, 373)
        OvalShape46.Location = New System.Drawing.Point(190, 380)
        LineShape95.X1 = 197
        LineShape95.X2 = 197
        LineShape96.X1 = 201
        LineShape96.X2 = 201
        LineShape97.X1 = 198
        LineShape97.X2 = 201

        OvalShape45.Visible = True
        OvalShape46.Visible = True
        LineShape95.Visible = True
        LineShape96.Visible = True
        LineShape97.Visible = True
    End Sub

    Private Sub AftToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles AftToolStripMenuItem1.Click

        NoHelideckToolStripMenuItem1.Checked = False
        ForcastleToolStripMenuItem1.Checked = False
        MidshipToolStripMenuItem1.Checked = False
        AftToolStripMenuItem1.Checked = True
        ' "aft" is the text Form1_Load compares against to replay this choice.
        RegKeySave("HKEY_CURRENT_USER\Software\CPA\Helicopter", _
                     "aft", _
                     "REG_SZ")

        ' This is the midship layout moved 42 px right (183 → 225), with the same offsets.
        OvalShape45.Location = New System.Drawing.Point(225, 373)
        OvalShape46.Location = New System.Drawing.Point(232, 380)
        ' 225 + 14 = 239 and 225 + 18 = 243, the same offsets used for the other two placements.
        LineShape95.X1 = 239
        LineShape95.X2 = 239
        LineShape96.X1 = 243
        LineShape96.X2 = 243
        LineShape97.X1 = 240
        LineShape97.X2 = 243

        OvalShape45.Visible = True
        OvalShape46.Visible = True
        LineShape95.Visible = True
        LineShape96.Visible = True
        LineShape97.Visible = True
    End Sub

    Private Sub ShipsColouring_ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ShipsColorToolStripMenuItem.Click

    End Sub

    ''' <summary>
    ''' The four colour items act as one choice. The hull rectangle and OvalShape17 must always be
    ''' set to the same colour.
    ''' </summary>
    Private Sub BlueShipToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BlueShipToolStripMenuItem.Click
        ' Exactly one colour item is checked. The text saved below must match one of the four that
        ' Form1_Load compares against.
        BlueShipToolStripMenuItem.Checked = True
        RedShipToolStripMenuItem.Checked = False
        GreenShipToolStripMenuItem.Checked = False
        BlackShipToolStripMenuItem.Checked = False
        RegKeySave("HKEY_CURRENT_USER\Software\CPA\Color", _
                     "Blue", _
                     "REG_SZ")
        ' The fill changes after the save. Because Form1_Load replays this handler at start, the
        ' same text is written back once on each load.
        RectangleShape1.FillColor = System.Drawing.Color.Blue
        OvalShape17.FillColor = System.Drawing.Color.Blue
    End Sub

    Private Sub RedShipToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RedShipToolStripMenuItem.Click
        BlueShipToolStripMenuItem.Checked = False
        RedShipToolStripMenuItem.Checked = True
        GreenShipToolStripMenuItem.Checked = False
        BlackShipToolStripMenuItem.Checked = False
        RegKeySave("HKEY_CURRENT_USER\Software\CPA\Color", _
                     "Red", _
                     "REG_SZ")
        ' RectangleShape1 and OvalShape17 get the same colour, as in each of the colour handlers.
        RectangleShape1.FillColor = System.Drawing.Color.Red
        OvalShape17.FillColor = System.Drawing.Color.Red
    End Sub

    Private Sub GreenShipToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GreenShipToolStripMenuItem.Click
        BlueShipToolStripMenuItem.Checked = False
        RedShipToolStripMenuItem.Checked = False
        GreenShipToolStripMenuItem.Checked = True
        BlackShipToolStripMenuItem.Checked = False
        RegKeySave("HKEY_CURRENT_USER\Software\CPA\Color", _
                    "Green", _
                    "REG_SZ")
        ' RectangleShape1 and OvalShape17 get the same colour, as in each of the colour handlers.
        RectangleShape1.FillColor = System.Drawing.Color.Green
        OvalShape17.FillColor = System.Drawing.Color.Green
    End Sub

    Private Sub BlackShipToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BlackShipToolStripMenuItem.Click
        BlueShipToolStripMenuItem.Checked = False
        RedShipToolStripMenuItem.Checked = False
        GreenShipToolStripMenuItem.Checked = False
        BlackShipToolStripMenuItem.Checked = True

        RegKeySave("HKEY_CURRENT_USER\Software\CPA\Color", _
                    "Black", _
                    "REG_SZ")
        ' RectangleShape1 and OvalShape17 get the same colour, as in each of the colour handlers.
        RectangleShape1.FillColor = System.Drawing.Color.Black
        OvalShape17.FillColor = System.Drawing.Color.Black

    End Sub

    Private Sub Copyright_Click(sender As Object, e As EventArgs) Handles Copyright.Click
        ' Form2 is referenced by name, so repeated clicks make the same form visible rather than
        ' opening new copies. Setting Visible shows it without blocking this form.
        Form2.Visible = True

    End Sub


    ''' <summary>
    ''' End stops the process at once, without raising FormClosing or FormClosed.
    ''' </summary>
    Private Sub Quit_Click(sender As Object, e As EventArgs) Handles Quit.Click

        End

    End Sub


End Class
