<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Name = "Label1"
        Me.Label1.Padding = New System.Windows.Forms.Padding(8)
        '
        'Form3
        '
        Me.ClientSize = New System.Drawing.Size(220, 110)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Form3"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Details"
        Me.ResumeLayout(False)

    End Sub
    ''' <summary>
    ''' Docked to fill the window with 8 px padding, and its text is rebuilt on each show.
    ''' </summary>
    Friend WithEvents Label1 As System.Windows.Forms.Label

    ''' <summary>
    ''' Each time the window shows, it reads form1's present spread and opens beside the pointer,
    ''' so that it does not cover Button1.
    ''' </summary>
    Private Sub Form3_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' VisibleChanged also fires on hide, so the method returns early then.
        If Not Visible Then Exit Sub
        ' StartPosition is Manual, so this screen position is kept. For example, a pointer at
        ' (400, 300) opens the window at (416, 316).
        Location = Cursor.Position + New Size(16, 16)
        ' Reads form1's controls at each show, so the values shown are always current.
        Label1.Text = "Streamers: " & form1.Streamer_No.Value & vbCrLf & _
                      "Separation: " & form1.Sep_Line.Value & " m" & vbCrLf & _
                      "Streamer length: " & form1.Streamer_L.Value & " m" & vbCrLf & _
                      "Lead-in: " & form1.Leadin_L.Value & " m" & vbCrLf & _
                      "Spur line: " & form1.Spur_Line.Value & " m"
    End Sub
End Class
