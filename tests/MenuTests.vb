Imports System.Reflection

''' <summary>
''' Exercises form1's menus and buttons: saving defaults, showing the parameters, the helideck and
''' ship colour choices, and the Rate of Turn, about and quit items. Choices that persist are read
''' back through Settings.RegKeyRead under HKEY_CURRENT_USER\Software\CPA. Windows opened by a menu
''' are reached through their My.MyProject.Forms default instances. Quit is checked without running
''' it, by inspecting its handler.
''' </summary>
Public Class MenuTests
    Inherits FormTest

    <Fact>
    Public Sub SaveDefaultsWritesTheEightValues()
        Dim form As form1 = ShowBehindCheck()
        ' WinForms Button.PerformClick does nothing on a button that cannot be selected. Showing
        ' the parameters first makes Button2 visible so the click takes effect.
        form.CPA.PerformClick()
        form.Streamer_No.Value = 12
        form.Streamer_L.Value = 4500
        form.NumericUpDown3.Value = 5.5D

        Dim texts As List(Of String) = Messages(Sub() form.Button2.PerformClick())

        Assert.Equal("Present Values are now set as default...", Assert.Single(texts))
        ' The eight values are read back in this order and compared as text, the form in which
        ' they are written.
        Dim saved As String() = {"Streamer_No", "Streamer_L", "Leadin_L", "Spur_Line", "Sep_Line", "SuperWideTow", "NumericUpDown3", "FeatherValue"}.
            Select(Function(name) Settings.RegKeyRead("HKEY_CURRENT_USER\Software\CPA\" & name)).ToArray()
        Assert.Equal({"12", "4500", "0", "0", "100", "0", "5.5", "0"}, saved)
    End Sub

    <Fact>
    Public Sub ParametersShowAndHide()
        Dim form As form1 = ShowBehindCheck()

        form.CPA.PerformClick()
        Assert.Equal("&Hide Parameters", form.CPA.Text)
        Assert.True(form.TabControl1.Visible And form.Button1.Visible And form.Button2.Visible)

        form.CPA.PerformClick()
        Assert.Equal("&Show Parameters", form.CPA.Text)
        Assert.False(form.TabControl1.Visible Or form.Button1.Visible Or form.Button2.Visible)
    End Sub

    <Fact>
    Public Sub HelideckMovesHidesAndIsSaved()
        Dim form As form1 = ShowBehindCheck()
        Const Key As String = "HKEY_CURRENT_USER\Software\CPA\Helicopter"

        form.MidshipToolStripMenuItem1.PerformClick()
        Assert.Equal({False, False, True, False}, {form.NoHelideckToolStripMenuItem1.Checked, form.ForcastleToolStripMenuItem1.Checked, form.MidshipToolStripMenuItem1.Checked, form.AftToolStripMenuItem1.Checked})
        ' The helideck items act as a radio group. Midship puts the outer oval at (183, 373), with
        ' the inner oval offset by 7 pixels on both axes.
        Assert.Equal({New Point(183, 373), New Point(190, 380)}, {form.OvalShape45.Location, form.OvalShape46.Location})
        Assert.Equal({197, 201, 198, 201}, {form.LineShape95.X1, form.LineShape96.X1, form.LineShape97.X1, form.LineShape97.X2})
        Assert.Equal("mid", Settings.RegKeyRead(Key))

        form.NoHelideckToolStripMenuItem1.PerformClick()
        Assert.True(form.NoHelideckToolStripMenuItem1.Checked And Not form.MidshipToolStripMenuItem1.Checked)
        Assert.False(form.OvalShape45.Visible Or form.OvalShape46.Visible Or form.LineShape95.Visible Or form.LineShape96.Visible Or form.LineShape97.Visible)
        Assert.Equal("No", Settings.RegKeyRead(Key))

        form.ForcastleToolStripMenuItem1.PerformClick()
        Assert.True(form.OvalShape45.Visible And form.LineShape97.Visible)
        ' Forecastle shows the helideck again, 80 pixels left of midship.
        Assert.Equal(New Point(103, 373), form.OvalShape45.Location)
    End Sub

    <Fact>
    Public Sub ShipColourRecoloursHullAndBowAndIsSaved()
        Dim form As form1 = ShowBehindCheck()

        form.GreenShipToolStripMenuItem.PerformClick()

        Assert.Equal({Color.Green, Color.Green}, {form.RectangleShape1.FillColor, form.OvalShape17.FillColor})
        Assert.Equal({False, False, True, False}, {form.BlueShipToolStripMenuItem.Checked, form.RedShipToolStripMenuItem.Checked, form.GreenShipToolStripMenuItem.Checked, form.BlackShipToolStripMenuItem.Checked})
        Assert.Equal("Green", Settings.RegKeyRead("HKEY_CURRENT_USER\Software\CPA\Color"))
    End Sub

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
        ' Assert.Same shows that the second item reuses the open window and only swaps which
        ' button is shown.
        Assert.Same(window, My.MyProject.Forms.RateOfTurn_1)
        Assert.True(window.Button4.Visible And window.Button4.Enabled)
        Assert.False(window.Button3.Visible)
    End Sub

    <Fact>
    Public Sub CopyrightShowsTheAboutBox()
        Dim form As form1 = ShowBehindCheck()

        form.Copyright.PerformClick()

        Dim about As Form2 = My.MyProject.Forms.Form2
        Assert.True(about.Visible)
        Assert.Equal("ClosePass_20   Demo 1.08", about.Text)
        Assert.Contains("Contact: info@contact.example", about.Label1.Text)
    End Sub

    ''' <summary>End would stop the test run, so the wiring and the call are followed instead.</summary>
    <Fact>
    Public Sub QuitEndsTheProgram()
        Dim form As form1 = ShowBehindCheck()

        ' Mono keeps a ToolStripItem's Click handlers under its static ClickEvent key.
        Dim events As ComponentModel.EventHandlerList = DirectCast(GetType(ComponentModel.Component).GetProperty("Events", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(form.Quit), ComponentModel.EventHandlerList)
        Dim handler As [Delegate] = events(GetType(ToolStripItem).GetField("ClickEvent", BindingFlags.Static Or BindingFlags.NonPublic).GetValue(Nothing))
        ' Assert.Single requires exactly one Click handler.
        Dim quit As MethodInfo = Assert.Single(handler.GetInvocationList()).Method
        Assert.Equal("Quit_Click", quit.Name)

        ' The handler's IL is scanned for calls instead of being run.
        Dim code As Byte() = quit.GetMethodBody().GetILAsByteArray()
        Dim called As New List(Of String)
        ' The loop stops five bytes before the end so that every 4-byte operand read after an
        ' opcode lies inside the array.
        For at As Integer = 0 To code.Length - 5
            ' Only the plain call opcode 0x28 is matched, not callvirt. The same byte can also
            ' occur inside another instruction's operand. ResolveMethod then throws
            ' ArgumentException, or ArgumentOutOfRangeException, which derives from it, and such
            ' bytes are skipped.
            If code(at) = &H28 Then ' call
                Try
                    called.Add(quit.Module.ResolveMethod(BitConverter.ToInt32(code, at + 1)).Name)
                Catch ex As ArgumentException
                End Try
            End If
        Next
        Assert.Contains("EndApp", called)
    End Sub

End Class
