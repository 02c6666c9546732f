<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RateOfTurn_1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(12, 12)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(120, 30)
        Me.Button3.Text = "Towing KPI"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(12, 12)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(120, 30)
        Me.Button4.Text = "Anchoring KPI"
        '
        'RateOfTurn_1
        '
        Me.ClientSize = New System.Drawing.Size(464, 561)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button4)
        Me.Name = "RateOfTurn_1"
        Me.Text = "Rate of Turn"
        Me.ResumeLayout(False)

    End Sub
    ''' <summary>
    ''' Has the same point and size as Button4, and since it is added first it sits on top.
    ''' </summary>
    Friend WithEvents Button3 As System.Windows.Forms.Button
    ''' <summary>
    ''' Stays hidden under Button3 unless Button3 is moved or hidden.
    ''' </summary>
    Friend WithEvents Button4 As System.Windows.Forms.Button
End Class
