Imports Microsoft.VisualBasic.PowerPacks

''' <summary>
''' Inheriting FormTest gives each test a fresh default form1 and puts the Software\CPA values back
''' afterwards, so the choices seeded below do not leak into other tests.
''' </summary>
Public Class StartTests
    Inherits FormTest

    <Fact>
    Public Sub ExpiredDemoSaysSoAndClosesAfterReadingSavedChoices()
        ' These saved choices are read while the form starts; the assertions below check that each
        ' one reached its control or menu item.
        Settings.RegKeySave("HKEY_CURRENT_USER\Software\CPA\Streamer_No", "7")
        Settings.RegKeySave("HKEY_CURRENT_USER\Software\CPA\Sep_Line", "75")
        Settings.RegKeySave("HKEY_CURRENT_USER\Software\CPA\Helicopter", "aft")
        Settings.RegKeySave("HKEY_CURRENT_USER\Software\CPA\Color", "Red")
        Dim form As form1 = My.MyProject.Forms.form1

        ' Show runs the Load handler with its expiry check, and Messages closes the single box it
        ' raises so that Show can return.
        Dim texts As List(Of String) = Messages(Sub() form.Show())

        Assert.Equal("This Demo 1.08 expired  12/31/2015" & vbCr & "Contact: info@contact.example", Assert.Single(texts))
        ' The title and the hidden form show that the form closed itself once the message was
        ' dismissed.
        Assert.Equal("ClosePass_20   Demo 1.08", form.Text)
        Assert.False(form.Visible)
        ' The saved strings come back as Decimal control values, hence 7D and 75D.
        Assert.Equal({7D, 75D}, {form.Streamer_No.Value, form.Sep_Line.Value})
        Assert.True(form.AftToolStripMenuItem1.Checked And Not form.ForcastleToolStripMenuItem1.Checked)
        ' This is the position OvalShape45 holds with the aft choice applied.
        Assert.Equal(New Point(225, 373), form.OvalShape45.Location)
        Assert.Equal(Color.Red, form.RectangleShape1.FillColor)
        Assert.True(form.RedShipToolStripMenuItem.Checked And Not form.BlueShipToolStripMenuItem.Checked)
    End Sub

    <Fact>
    Public Sub FormHoldsDrawingAndMenu()
        ' Because Form1_Load is skipped, the designer defaults stay in place, such as the
        ' forecastle and blue ship checks asserted later.
        Dim form As form1 = ShowBehindCheck()

        ' The designer draws the rows where Feather_Nil puts them.
        Dim before As Dictionary(Of String, String) = Geometry(form)
        ' Feather_Nil must leave every snapshot entry unchanged.
        form.Feather_Nil()
        Assert.Equal(before, Geometry(form))
        Dim rows As LineShape() = {form.LineShape83, form.LineShape84, form.LineShape1, form.LineShape2, form.LineShape3,
            form.LineShape4, form.LineShape5, form.LineShape6, form.LineShape7, form.LineShape8, form.LineShape98,
            form.LineShape9, form.LineShape10, form.LineShape11, form.LineShape12, form.LineShape13, form.LineShape14,
            form.LineShape15, form.LineShape16, form.LineShape85, form.LineShape86}
        ' The rows are listed in drawing order; they are 10 apart, except that 384, 389 and 394
        ' sit between 373 and 403.
        Assert.Equal({293, 303, 313, 323, 333, 343, 353, 363, 373, 384, 389, 394, 403, 413, 423, 433, 443, 453, 463, 473, 483},
                     rows.Select(Function(row) row.Y2))
        ' Each row is horizontal, with Y1 equal to Y2.
        Assert.All(rows, Sub(row) Assert.True(row.Visible AndAlso row.Y1 = row.Y2))

        Assert.Equal(New Point(338, 316), form.RectangleShape5.Location)
        Assert.Equal(New Point(338, 450), form.RectangleShape7.Location)

        ' The container really draws them: hull, a streamer, a tail buoy.
        Using picture As New Bitmap(1180, 700)
            ' Sampled pixels: (250,389) on the blue hull, (700,293) on the black first row, and
            ' (1063,293) on the red buoy at that row's end.
            form.ShapeContainer1.DrawToBitmap(picture, New Rectangle(0, 0, 1180, 700))
            Assert.Equal(Color.Blue.ToArgb(), picture.GetPixel(250, 389).ToArgb())
            Assert.Equal(Color.Black.ToArgb(), picture.GetPixel(700, 293).ToArgb())
            Assert.Equal(Color.Red.ToArgb(), picture.GetPixel(1063, 293).ToArgb())
        End Using

        ' The ampersand marks each item's access key.
        Assert.Equal({"&Show Parameters", "&Options", "&Rate of Turn", "&Copyright", "&Quit"},
                     form.MainMenuStrip.Items.Cast(Of ToolStripItem).Select(Function(item) item.Text))
        Assert.Same(form.Helideck_PosToolStripMenuItem, form.Options.DropDownItems(0))
        Assert.Same(form.ForcastleToolStripMenuItem1, form.Helideck_PosToolStripMenuItem.DropDownItems(1))
        Assert.True(form.ForcastleToolStripMenuItem1.Checked And form.BlueShipToolStripMenuItem.Checked)
        Assert.Same(form.KPIToolStripMenuItem2, form.AnchoringToolStripMenuItem.DropDownItems(0))
        Assert.Same(form.AnchoringToolStripMenuItem, form.RoT.DropDownItems(1))
    End Sub

    <Fact>
    Public Sub DoorsWidenFromElevenStreamers()
        Dim form As form1 = ShowBehindCheck()

        ' At 10 streamers the doors keep their designer rows, 316 and 450, and their lines start
        ' 10 and 11 pixels lower; at 20 each door moves 50 pixels outward and RectangleShape9 and
        ' 10 appear.
        form.Streamer_No.Value = 10
        form.Barovane_Start_Position()
        Assert.Equal({316, 326, 450, 461}, {form.RectangleShape5.Location.Y, form.LineShape17.Y1, form.RectangleShape7.Location.Y, form.LineShape34.Y1})
        Assert.False(form.RectangleShape9.Visible Or form.RectangleShape10.Visible)

        form.Streamer_No.Value = 20
        form.Barovane_Start_Position()
        Assert.Equal({266, 276, 500, 511}, {form.RectangleShape5.Location.Y, form.LineShape17.Y1, form.RectangleShape7.Location.Y, form.LineShape34.Y1})
        Assert.True(form.RectangleShape9.Visible And form.RectangleShape10.Visible)
    End Sub

    ''' <summary>Where every line, oval and label of form1 stands.</summary>
    Private Shared Function Geometry(form As form1) As Dictionary(Of String, String)
        Dim result As New Dictionary(Of String, String)
        ' The form's WithEvents controls surface as non-public instance properties, keyed here by
        ' property name; other value types are skipped.
        For Each prop As Reflection.PropertyInfo In GetType(form1).GetProperties(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.DeclaredOnly)
            Dim value As Object = prop.GetValue(form)
            If TypeOf value Is LineShape Then
                Dim line As LineShape = DirectCast(value, LineShape)
                ' Each entry is flattened to a string, so comparing two snapshots compares
                ' positions rather than object references.
                result(prop.Name) = String.Join(",", line.X1, line.Y1, line.X2, line.Y2)
            ElseIf TypeOf value Is OvalShape Then
                result(prop.Name) = DirectCast(value, OvalShape).Location.ToString()
            ElseIf TypeOf value Is Label Then
                result(prop.Name) = DirectCast(value, Label).Location.ToString()
            End If
        Next
        Return result
    End Function

End Class
