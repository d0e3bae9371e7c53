''' <summary>
''' Drives the Weapons Placer, whose lines under pick hold a weapon number from the id list and
''' three coordinates. WithALine makes and adds the AK47 line. The tests check Make with Add Line
''' and Exit, Retrieve taking only the first pick section and closing putting it back, and Edit,
''' Delete, double-click and the message on bad input.
''' </summary>
Public Class WeaponTests
    ''' <summary>
    ''' Shows the Weapons Placer with the AK47 line "26, 1.5, -2, 3" made and added.
    ''' </summary>
    Private Shared Function WithALine() As WindowsApplication2.weapon
        Dim w = Forms.weapon
        w.Show()
        ' The item text carries two trailing spaces, and SelectedItem matches only an equal item;
        ' the 26 that Make puts first comes from this choice.
        w.id.SelectedItem = "AK47  "
        w.xcord.Text = "1.5"
        w.ycord.Text = "-2"
        w.zcord.Text = "3"
        w.Button1.PerformClick()
        w.Button7.PerformClick()
        Return w
    End Function

    <Fact>
    Public Sub MakeAddLineAndExitWriteTheLineUnderPick()
        Run(Sub()
                Forms.iplmain.NewToolStripMenuItem.PerformClick()
                Dim w = WithALine()
                Assert.Equal("26, 1.5, -2, 3", w.result.Text)
                Assert.Equal({"26, 1.5, -2, 3"}, w.lst.Items.Cast(Of String)())
                Assert.Equal("1 IPL line(s) added" & Environment.NewLine & "0 IPL line(s) edited", w.lblmsg.Text)
                w.Button2.PerformClick()
                ' Skip(8) lands on pick in the new main text.
                Assert.Equal({"pick", "26, 1.5, -2, 3", "end"}, Forms.iplmain.Text1.Lines.Skip(8).Take(3))
            End Sub)
    End Sub

    <Fact>
    Public Sub RetrievePullsThePickLinesOutOfTheMainText()
        Run(Sub()
                ' Two pick sections surround a cars section; only the first one's two lines are
                ' taken, and the later "10, 7, 8, 9" stays.
                Forms.iplmain.Text1.Text = "pick" & vbLf & "26, 1, 2, 3" & vbLf & "45, 4, 5, 6" & vbLf & "end" & vbLf & "cars" & vbLf & "end" & vbLf & "pick" & vbLf & "10, 7, 8, 9" & vbLf & "end"
                Dim w = Forms.weapon
                w.Show()
                Answer("OK")
                w.Retr.PerformClick()
                Assert.Equal({"26, 1, 2, 3", "45, 4, 5, 6"}, w.lst.Items.Cast(Of String)())
                Assert.Equal({"pick", "end", "cars", "end", "pick", "10, 7, 8, 9", "end"}, Forms.iplmain.Text1.Lines)
                Assert.False(w.Retr.Enabled)
                Assert.True(w.bedit.Enabled)
                ' Closing the form, not only Exit, writes the retrieved lines back under the first
                ' pick.
                w.Close()
                Assert.Equal({"pick", "26, 1, 2, 3", "45, 4, 5, 6", "end", "cars", "end", "pick", "10, 7, 8, 9", "end"}, Forms.iplmain.Text1.Lines)
            End Sub)
    End Sub

    <Fact>
    Public Sub LinesRetrievedAndWrittenBackCanBeRetrievedAgain()
        Run(Sub()
                Forms.iplmain.Text1.Text = "pick" & vbLf & "26, 1, 2, 3" & vbLf & "end"
                For i = 1 To 2
                    ' The form is read anew each pass because the previous pass closed it; the
                    ' second Retrieve must find the written-back line and cut it again.
                    Dim w = Forms.weapon
                    w.Show()
                    Answer("OK")
                    w.Retr.PerformClick()
                    Assert.Equal({"26, 1, 2, 3"}, w.lst.Items.Cast(Of String)())
                    Assert.Equal({"pick", "end"}, Forms.iplmain.Text1.Lines)
                    w.Close()
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub EditLoadsTheLineAndOkPutsItBack()
        Run(Sub()
                Dim w = WithALine()
                w.lst.SelectedIndex = 0
                w.bedit.PerformClick()
                Assert.Equal("AK47  ", w.id.SelectedItem)
                Assert.Equal({"1.5", "-2", "3"}, {w.xcord.Text, w.ycord.Text, w.zcord.Text})
                Assert.Equal("OK", w.Button7.Text)
                Assert.Empty(w.lst.Items)
                ' Only z changes, so the edited line differs in its last value: 3 becomes 9.
                w.zcord.Text = "9"
                w.Button1.PerformClick()
                w.Button7.PerformClick()
                Assert.Equal({"26, 1.5, -2, 9"}, w.lst.Items.Cast(Of String)())
                Assert.Equal("1 IPL line(s) added" & Environment.NewLine & "1 IPL line(s) edited", w.lblmsg.Text)
                Assert.Equal("Add Line", w.Button7.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub DeleteAsksAndRemovesTheLine()
        Run(Sub()
                Dim w = WithALine()
                w.lst.SelectedIndex = 0
                Answer("Yes")
                w.bdel.PerformClick()
                Assert.Empty(w.lst.Items)
            End Sub)
    End Sub

    <Fact>
    Public Sub DoubleClickLoadsTheFieldsAndKeepsTheLine()
        Run(Sub()
                Dim w = WithALine()
                w.id.SelectedIndex = 5
                w.xcord.Text = ""
                w.lst.SelectedIndex = 0
                Raise(w.lst, "OnDoubleClick", EventArgs.Empty)
                ' Index 0 is the AK47 entry, so the double-click undoes the index 5 and the empty
                ' x set above.
                Assert.Equal(0, w.id.SelectedIndex)
                Assert.Equal("1.5", w.xcord.Text)
                Assert.Equal(1, w.lst.Items.Count)
                Assert.Equal("Add Line", w.Button7.Text)
                ' A line starting with # is listed, and double-clicking it opens one message,
                ' answered OK.
                w.lst.Items.Add("#26, 1, 2, 3")
                w.lst.SelectedIndex = 1
                Answer("OK")
                Raise(w.lst, "OnDoubleClick", EventArgs.Empty)
                w.lst.SelectedIndex = 0
                w.bedit.PerformClick()
                w.lst.SelectedIndex = 0
                ' Mid-edit, with the made line out and the # line at index 0, no answer is queued,
                ' so a message here would fail the test; OK then appends the made line after it.
                Raise(w.lst, "OnDoubleClick", EventArgs.Empty)
                w.Button7.PerformClick()
                Assert.Equal({"#26, 1, 2, 3", "26, 1.5, -2, 3"}, w.lst.Items.Cast(Of String)())
            End Sub)
    End Sub

    <Fact>
    Public Sub MistakesAreCaught()
        Run(Sub()
                Dim w = Forms.weapon
                w.Show()
                Answer("OK")
                w.Button7.PerformClick()
                Assert.Empty(w.lst.Items)
                w = WithALine()
                w.lst.SelectedIndex = -1
                Answer("OK")
                ' With no line selected, Edit gives a message and leaves the list as it was.
                w.bedit.PerformClick()
                Assert.Equal(1, w.lst.Items.Count)
                Answer("OK")
                ' The letter empties x, which held "1.5".
                Type(w.xcord, "a"c)
                Assert.Equal("", w.xcord.Text)
            End Sub)
    End Sub
End Class
