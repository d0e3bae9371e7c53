''' <summary>
''' Drives the Zone Maker, whose lines under zone hold a name, two sets of coordinates and a
''' gxtname. WithALine types the ENOS_BMX zone and adds it. The tests then check where Exit writes
''' it, that Retrieve takes only the first zone section and reports an empty one, and that Edit,
''' Delete and double-click keep the list right.
''' </summary>
Public Class ZoneTests
    ''' <summary>
    ''' Make adds a 0 after the name and a 1 before the gxtname; the coordinates from the boxes
    ''' ending in 1 come before the plain ones.
    ''' </summary>
    Private Const Line As String = "ENOS_BMX, 0, 1646, -2852, 57, 1643, -2850, 61, 1, Bmfit"

    Private Shared Function WithALine() As WindowsApplication2.zone
        Dim z = Forms.zone
        z.Show()
        z.cusname.Text = "ENOS_BMX"
        z.xcord1.Text = "1646"
        z.ycord1.Text = "-2852"
        z.zcord1.Text = "57"
        z.xcord.Text = "1643"
        z.ycord.Text = "-2850"
        z.zcord.Text = "61"
        z.gxtname.Text = "Bmfit"
        z.Button1.PerformClick()
        z.Button7.PerformClick()
        Return z
    End Function

    <Fact>
    Public Sub MakeAddLineAndExitWriteTheLineUnderZone()
        Run(Sub()
                Forms.iplmain.NewToolStripMenuItem.PerformClick()
                Dim z = WithALine()
                Assert.Equal(Line, z.result.Text)
                Assert.Equal({Line}, z.lst.Items.Cast(Of String)())
                Assert.Equal("1 IPL line(s) added" & Environment.NewLine & "0 IPL line(s) edited", z.lblmsg.Text)
                z.Button2.PerformClick()
                ' Skip(12) lands on zone in the new main text.
                Assert.Equal({"zone", Line, "end"}, Forms.iplmain.Text1.Lines.Skip(12).Take(3))
            End Sub)
    End Sub

    <Fact>
    Public Sub RetrievePullsTheZoneLinesOutOfTheMainTextAndExitPutsThemBack()
        Run(Sub()
                ' The comment line "# zones" before the first section must not be taken as a
                ' header, and the second section's "B" must stay.
                Dim text = "# zones" & vbLf & "zone" & vbLf & Line & vbLf & "end" & vbLf & "zone" & vbLf & "B" & vbLf & "end"
                Forms.iplmain.Text1.Text = text
                Dim z = Forms.zone
                z.Show()
                Answer("OK")
                z.Retr.PerformClick()
                Assert.Equal({Line}, z.lst.Items.Cast(Of String)())
                Assert.Equal({"# zones", "zone", "end", "zone", "B", "end"}, Forms.iplmain.Text1.Lines)
                Assert.False(z.Retr.Enabled)
                ' Closing the form brings the text back exactly as it was set.
                z.Close()
                Assert.Equal(text, Forms.iplmain.Text1.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub RetrieveOfAnEmptySectionSaysSoAndCutsNothing()
        Run(Sub()
                ' The new main text's zone section holds no lines, so Retrieve opens only a
                ' message; the text keeps all 16 lines and Retr stays enabled for another try.
                Forms.iplmain.NewToolStripMenuItem.PerformClick()
                Dim z = Forms.zone
                z.Show()
                Answer("OK")
                z.Retr.PerformClick()
                Assert.Empty(z.lst.Items)
                Assert.Equal(16, Forms.iplmain.Text1.Lines.Length)
                Assert.True(z.Retr.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub EditLoadsTheLineAndOkPutsItBack()
        Run(Sub()
                Dim z = WithALine()
                z.lst.SelectedIndex = 0
                z.bedit.PerformClick()
                Assert.Equal({"ENOS_BMX", "1646", "-2852", "57", "1643", "-2850", "61", "Bmfit"}, {z.cusname.Text, z.xcord1.Text, z.ycord1.Text, z.zcord1.Text, z.xcord.Text, z.ycord.Text, z.zcord.Text, z.gxtname.Text})
                Assert.Equal("OK", z.Button7.Text)
                Assert.Empty(z.lst.Items)
                ' Only gxtname changes, so the edited line differs only in its last field.
                z.gxtname.Text = "Other"
                z.Button1.PerformClick()
                z.Button7.PerformClick()
                Assert.Equal({Line.Replace("Bmfit", "Other")}, z.lst.Items.Cast(Of String)())
                Assert.Equal("1 IPL line(s) added" & Environment.NewLine & "1 IPL line(s) edited", z.lblmsg.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub DeleteAsksAndRemovesTheLine()
        Run(Sub()
                Dim z = WithALine()
                z.lst.SelectedIndex = 0
                Answer("Yes")
                z.bdel.PerformClick()
                Assert.Empty(z.lst.Items)
            End Sub)
    End Sub

    <Fact>
    Public Sub DoubleClickLoadsTheFieldsAndKeepsTheLine()
        Run(Sub()
                Dim z = WithALine()
                ' Both names are cleared first, so the assert shows that the double-click refilled
                ' them.
                z.cusname.Text = ""
                z.gxtname.Text = ""
                z.lst.SelectedIndex = 0
                Raise(z.lst, "OnDoubleClick", EventArgs.Empty)
                Assert.Equal({"ENOS_BMX", "Bmfit"}, {z.cusname.Text, z.gxtname.Text})
                Assert.Equal(1, z.lst.Items.Count)
                ' With "B" listed second, Edit takes the line out; double-clicking "B" mid-edit
                ' leaves the edit pending, and OK appends the line after "B".
                z.lst.Items.Add("B")
                z.bedit.PerformClick()
                z.lst.SelectedIndex = 0
                Raise(z.lst, "OnDoubleClick", EventArgs.Empty)
                z.Button7.PerformClick()
                Assert.Equal({"B", Line}, z.lst.Items.Cast(Of String)())
            End Sub)
    End Sub

    <Fact>
    Public Sub MistakesAreCaught()
        Run(Sub()
                Dim z = Forms.zone
                z.Show()
                Answer("OK")
                z.Button7.PerformClick()
                Assert.Empty(z.lst.Items)
                Answer("OK")
                ' zcord1 starts empty here, so the empty result shows the letter was kept out.
                Type(z.zcord1, "x"c)
                Assert.Equal("", z.zcord1.Text)
            End Sub)
    End Sub
End Class
