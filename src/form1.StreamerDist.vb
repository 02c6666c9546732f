' Turns the form's streamer, lead-in, feather, separation and offset inputs into crossline
' distances and writes them to text boxes, in metres and also divided by 1852 (metres per nautical
' mile). StreamerDist_X reads the controls, computes the feather offset of the whole tow and of
' the lead-in alone, and chooses starboard and port spread distances from the streamer count. It
' then adds these to the CPA and spur values for the parallel-track and attack-line figures.
' FeatherVector and StreamerDist_X_SB/PS keep the last computed values in public fields.
Partial Class form1
    Inherits System.Windows.Forms.Form

    Public FeatherVector As Double
    Public StreamerDist_X_SB As Double
    Public StreamerDist_X_PS As Double
    Public FeatherVector_LeadIn As Double
    Public Tail_Shift_PS As Double
    Public Head_Shift_PS As Double
    Public ang As Double
    Public radians As Double
    Public current As Double
    Public Speed As Double

    Friend WithEvents Streamer_L As System.Windows.Forms.NumericUpDown
    Friend WithEvents Sep_Line As System.Windows.Forms.NumericUpDown
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents CPA_ValueBox_SB As System.Windows.Forms.NumericUpDown
    Friend WithEvents CPA_ValueBox_PS As System.Windows.Forms.NumericUpDown
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Leadin_L As System.Windows.Forms.NumericUpDown
    Friend WithEvents Spur_Line As System.Windows.Forms.NumericUpDown

    Private Sub StreamerDist_X()
        'Feather Vector Calculation
        'Variables
        Dim StreamerLength As Double
        Dim TowingSpeed As Double
        Dim LeadinLength As Double
        Dim FeatherV As Double
        Dim FeatherRadians As Double
        Dim LeadinVector As Double
        Dim CrossCurrent As Double

        StreamerLength = Streamer_L.Value 'Streamer length
        LeadinLength = Leadin_L.Value 'Lead-in length
        FeatherV = FeatherValue.Value
        ' Degrees to radians, e.g. 10° with 6000 m streamer and 100 m lead-in gives sin(0.1745) *
        ' 6100 ≈ 1059.
        FeatherRadians = FeatherV * (Math.PI / 180) 'Radians
        FeatherVector = Math.Sin(FeatherRadians) * (StreamerLength + LeadinLength)
        Label52.Text = FormatNumber(FeatherVector, 0)

        'Lead-in Feather
        LeadinLength = Leadin_L.Value 'Lead-in length
        FeatherV = FeatherValue.Value
        FeatherRadians = FeatherV * (Math.PI / 180) 'Radians
        LeadinVector = Math.Sin(FeatherRadians) * (LeadinLength)
        TowingSpeed = NumericUpDown3.Value
        FeatherV = FeatherValue.Value
        FeatherRadians = FeatherV * (Math.PI / 180) 'Radians
        ' Crossline component of towing speed at the feather angle, shown to two decimals.
        CrossCurrent = Math.Sin(FeatherRadians) * (TowingSpeed)
        Label53.Text = FormatNumber(CrossCurrent, 2)

        'Streamer Dist in X
        Select Case Streamer_No.Value
            ' Count 1 and even counts split the spread evenly, e.g. 10 streamers at 100 m give 450
            ' each side. Odd counts from 3 are uneven, e.g. 5 give SB 250 and PS 150. Counts
            ' outside 1–20 leave the previous values.
            Case 1, 2, 4, 6, 8, 10, 12, 14, 16, 18, 20
                StreamerDist_X_SB = ((Streamer_No.Value - 1) * Sep_Line.Value) / 2
                StreamerDist_X_PS = ((Streamer_No.Value - 1) * Sep_Line.Value) / 2
            Case 3, 5, 7, 9, 11, 13, 15, 17, 19
                StreamerDist_X_SB = ((Streamer_No.Value - 0) * Sep_Line.Value) / 2
                StreamerDist_X_PS = ((Streamer_No.Value - 2) * Sep_Line.Value) / 2
        End Select


        'Parallel Track Space Skipper
        TextBox1.Text = FormatNumber((CPA_ValueBox_SB.Value + FeatherVector) + StreamerDist_X_SB, 0)
        TextBox4.Text = FormatNumber((CPA_ValueBox_PS.Value + FeatherVector) + StreamerDist_X_PS, 0)
        ' Divides the rounded metre text by 1852, so the mile value follows the displayed figure.
        TextBox3.Text = FormatNumber(TextBox1.Text / 1852, 2)
        TextBox6.Text = FormatNumber(TextBox4.Text / 1852, 2)

        ' Removing spur, lead-in offset and spread leaves CPA + FeatherVector − LeadinVector −
        ' Spur.
        TextBox2.Text = FormatNumber(TextBox1.Text - ((Spur_Line.Value + LeadinVector) + StreamerDist_X_SB), 0)
        TextBox5.Text = FormatNumber(TextBox4.Text - ((Spur_Line.Value + LeadinVector) + StreamerDist_X_PS), 0)

        'Attack Line Space Skipper
        TextBox9.Text = FormatNumber(((NumericUpDown1.Value + LeadinVector) + StreamerDist_X_SB) + Spur_Line.Value, 0)
        TextBox10.Text = FormatNumber(TextBox9.Text / 1852, 2)
        TextBox12.Text = FormatNumber(((NumericUpDown2.Value + LeadinVector) + StreamerDist_X_PS) + Spur_Line.Value, 0)
        TextBox11.Text = FormatNumber(TextBox12.Text / 1852, 2)

        ' Unlike TextBox9/12, these omit the spread distance and use the full-tow feather.
        TextBox7.Text = FormatNumber((NumericUpDown1.Value + FeatherVector) + Spur_Line.Value, 0)
        TextBox8.Text = FormatNumber((NumericUpDown2.Value + FeatherVector) + Spur_Line.Value, 0)

    End Sub

End Class
