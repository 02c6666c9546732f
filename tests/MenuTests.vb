Public Class MenuTests
    Inherits FormTest

    <Fact>
    Public Sub RateOfTurnOpensForTowingThenAnchoring()
        Dim form As form1 = ShowBehindCheck()

        form.KPIToolStripMenuItem1.PerformClick()
        Dim window As RateOfTurn_1 = My.MyProject.Forms.RateOfTurn_1
        Assert.True(window.Visible)
        Assert.Equal(New Size(480, 600), window.Size)
        Assert.True(window.Button3.Visible And window.Button3.Enabled)
        Assert.False(window.Button4.Visible)

        form.KPIToolStripMenuItem2.PerformClick()
        Assert.Same(window, My.MyProject.Forms.RateOfTurn_1)
        Assert.True(window.Button4.Visible And window.Button4.Enabled)
        Assert.False(window.Button3.Visible)
    End Sub

End Class
