''' <summary>
''' Drives the Vehicles Placer, whose lines go under cars: a model and a rotation picked from lists,
''' plus typed position, colours, alarm and door, make a twelve-field line that Add Line lists and
''' Exit writes out. WithALine builds the Admiral line that most tests start from. The colour
''' buttons fill their boxes from the modal palette through queued answers.
''' </summary>
Public Class VehiclespTests
    ''' <summary>
    ''' Admiral gives 445 in the fifth field and rotation 90 gives the fourth; the 1 after the two
    ''' colours and the two trailing 0s come from no box.
    ''' </summary>
    Private Const Line As String = "1, 2, 3, 90, 445, 5, 6, 1, 0, 2, 0, 0"

    Private Shared Function WithALine() As WindowsApplication2.Vehiclesp
        Dim v = Forms.Vehiclesp
        v.Show()
        v.id.SelectedItem = "Admiral"
        v.roat.SelectedItem = "90"
        ' Zip pairs each box with its text by position; both arrays hold seven, so none is
        ' dropped.
        For Each f In {v.xcord, v.ycord, v.zcord, v.prim, v.secon, v.alarm, v.door}.Zip({"1", "2", "3", "5", "6", "0", "2"}, Function(b, t) New With {b, t})
            f.b.Text = f.t
        Next
        v.Button1.PerformClick()
        v.Button7.PerformClick()
        Return v
    End Function

    <Fact>
    Public Sub MakeAddLineAndExitWriteTheLinesAndAPendingEditUnderCars()
        Run(Sub()
                Forms.iplmain.NewToolStripMenuItem.PerformClick()
                Dim v = WithALine()
                Assert.Equal(Line, v.result.Text)
                ' PictureBox2 shows for a listed rotation such as 90, and the next test sees it
                ' hidden under Other.
                Assert.True(v.PictureBox2.Visible)
                Assert.Equal("1 IPL line(s) added" & Environment.NewLine & "0 IPL line(s) edited", v.lblmsg.Text)
                ' A second line, for ZR-350, is listed, then Edit takes the first one out, so Exit
                ' runs with an edit pending.
                v.id.SelectedItem = "ZR-350"
                v.Button1.PerformClick()
                v.Button7.PerformClick()
                v.lst.SelectedIndex = 0
                v.bedit.PerformClick()
                v.Button2.PerformClick()
                ' Skip(10) lands on the cars header of the new main text; the listed ZR-350 line
                ' (477) comes first and the pending Admiral line after it, before end.
                Assert.Equal({"cars", Line.Replace("445", "477"), Line, "end"}, Forms.iplmain.Text1.Lines.Skip(10).Take(4))
            End Sub)
    End Sub

    <Fact>
    Public Sub MakeTakesATypedRotationUnderOther()
        Run(Sub()
                Dim v = WithALine()
                ' Other swaps the picture for the roatxt box, whose typed 45 replaces 90 in the
                ' fourth field.
                v.roat.SelectedItem = "Other"
                Assert.True(v.roatxt.Visible)
                Assert.False(v.PictureBox2.Visible)
                v.roatxt.Text = "45"
                v.Button1.PerformClick()
                Assert.Equal(Line.Replace(", 90,", ", 45,"), v.result.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub ColoursComeFromThePalette()
        Run(Sub()
                Dim v = Forms.Vehiclesp
                v.Show()
                ' The palette opened by Button3 is answered by pressing its 126 button, which
                ' lands in prim; Random, for the secondary colour, gives "-1".
                Answer("126")
                v.Button3.PerformClick()
                Assert.Equal("126", v.prim.Text)
                Answer("Random")
                v.Button4.PerformClick()
                Assert.Equal("-1", v.secon.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub RetrievePullsTheCarsLinesOutOfTheMainText()
        Run(Sub()
                Forms.iplmain.Text1.Text = "cars" & vbLf & Line & vbLf & "end" & vbLf & "zone" & vbLf & "end"
                Dim v = Forms.Vehiclesp
                v.Show()
                Answer("OK")
                v.Retr.PerformClick()
                Assert.Equal({Line}, v.lst.Items.Cast(Of String)())
                ' Only the cars section loses its line; both headers and ends, and the zone
                ' section, stay.
                Assert.Equal({"cars", "end", "zone", "end"}, Forms.iplmain.Text1.Lines)
                Assert.False(v.Retr.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub EditLoadsTheLineAndOkPutsItBack()
        Run(Sub()
                Dim v = WithALine()
                ' Changing model and rotation before Edit shows Edit resetting them to Admiral, 90
                ' and a hidden roatxt.
                v.id.SelectedIndex = 7
                v.roat.SelectedItem = "Other"
                v.lst.SelectedIndex = 0
                v.bedit.PerformClick()
                Assert.Equal("Admiral", v.id.SelectedItem)
                Assert.Equal("90", v.roat.SelectedItem)
                Assert.False(v.roatxt.Visible)
                Assert.Equal({"1", "2", "3", "5", "6", "0", "2"}, {v.xcord.Text, v.ycord.Text, v.zcord.Text, v.prim.Text, v.secon.Text, v.alarm.Text, v.door.Text})
                Assert.Equal("OK", v.Button7.Text)
                Assert.Empty(v.lst.Items)
                v.Button1.PerformClick()
                v.Button7.PerformClick()
                Assert.Equal({Line}, v.lst.Items.Cast(Of String)())
                Assert.Equal("1 IPL line(s) added" & Environment.NewLine & "1 IPL line(s) edited", v.lblmsg.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub EditOrDoubleClickOfALineWithALetterForTheModelSaysSoAndKeepsIt()
        Run(Sub()
                Dim v = WithALine()
                ' With a letter in place of the model number, both Edit and double-click answer
                ' with a message and leave the line listed with no edit started.
                v.lst.Items(0) = Line.Replace("445", "A")
                v.lst.SelectedIndex = 0
                Answer("OK", "OK")
                v.bedit.PerformClick()
                Raise(v.lst, "OnDoubleClick", EventArgs.Empty)
                Assert.Equal(1, v.lst.Items.Count)
                Assert.Equal("Add Line", v.Button7.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub DeleteAsksAndRemovesTheLine()
        Run(Sub()
                Dim v = WithALine()
                v.lst.SelectedIndex = 0
                Answer("Yes")
                v.bdel.PerformClick()
                Assert.Empty(v.lst.Items)
            End Sub)
    End Sub

    <Fact>
    Public Sub DoubleClickLoadsTheFieldsAndKeepsTheLine()
        Run(Sub()
                Dim v = WithALine()
                ' The model is set by index first, so the Admiral asserted next comes from the
                ' double-click.
                v.id.SelectedIndex = 3
                v.lst.SelectedIndex = 0
                Raise(v.lst, "OnDoubleClick", EventArgs.Empty)
                Assert.Equal("Admiral", v.id.SelectedItem)
                Assert.Equal(1, v.lst.Items.Count)
                v.lst.Items.Add("0")
                v.bedit.PerformClick()
                v.lst.SelectedIndex = 0
                Raise(v.lst, "OnDoubleClick", EventArgs.Empty)
                v.Button7.PerformClick()
                Assert.Equal({"0", Line}, v.lst.Items.Cast(Of String)())
            End Sub)
    End Sub

    <Fact>
    Public Sub MistakesAreCaught()
        Run(Sub()
                Dim v = Forms.Vehiclesp
                v.Show()
                Answer("OK")
                v.Button7.PerformClick()
                Assert.Empty(v.lst.Items)
                v = WithALine()
                ' With no selection, Edit shows a message and the line stays listed.
                v.lst.SelectedIndex = -1
                Answer("OK")
                v.bedit.PerformClick()
                Assert.Equal(1, v.lst.Items.Count)
                Answer("OK")
                ' A letter typed into ycord empties it, though it held "2" before.
                Type(v.ycord, "y"c)
                Assert.Equal("", v.ycord.Text)
            End Sub)
    End Sub
End Class
