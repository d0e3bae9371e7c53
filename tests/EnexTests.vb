''' <summary>
''' Drives the enex form through its buttons and list the way a user would, then checks the built
''' line, the list, the counter label and the main editor's text. WithALine fills the inputs with
''' the values that make up Line and adds it, so most tests start with one line in the list. Answer
''' is called before each click that is expected to bring up a dialog, and Raise fires the list's
''' double-click.
''' </summary>
Public Class EnexTests
    Private Const Line As String = "1, 2, 3, 0, 2, 2, 8, 4, 5, 6, 90, 0, 4, x, 0, 2, 0, 24"

    ''' <summary>
    ''' Fills the boxes in the order their values appear in Line, picks 90 and the sky entry, builds
    ''' the line with Button1 and adds it with Button7. The 8 and the 0 after x in Line are not set
    ''' by any box here.
    ''' </summary>
    Private Shared Function WithALine() As WindowsApplication2.enex
        Dim n = Forms.enex
        n.Show()
        ' Zip pairs each box with its value by position, so adding a box means adding its value at
        ' the same place.
        For Each f In {n.xcord, n.ycord, n.zcord, n.renttxt, n.radentx, n.radenty, n.xcord1, n.ycord1, n.zcord1, n.tno, n.type, n.nme, n.flag, n.timeon, n.timeof}.Zip({"1", "2", "3", "0", "2", "2", "4", "5", "6", "0", "4", "x", "2", "0", "24"}, Function(b, v) New With {b, v})
            f.b.Text = f.v
        Next
        n.rexit.SelectedItem = "90"
        ' The trailing spaces are kept because SelectedItem only selects a value equal to an item.
        n.sky.SelectedItem = "Blue sky  "
        n.Button1.PerformClick()
        n.Button7.PerformClick()
        Return n
    End Function

    <Fact>
    Public Sub MakeAddLineAndExitWriteTheLineUnderEnex()
        Run(Sub()
                Forms.iplmain.NewToolStripMenuItem.PerformClick()
                Dim n = WithALine()
                Assert.Equal(Line, n.result.Text)
                Assert.Equal({Line}, n.lst.Items.Cast(Of String)())
                Assert.Equal("1 IPL line(s) added" & Environment.NewLine & "0 IPL line(s) edited", n.lblmsg.Text)
                n.Button2.PerformClick()
                ' After New, inst, end, cull, end, grge and end take indices 0 to 5, so enex is at
                ' index 6 and the line must sit right after it, before its end.
                Assert.Equal({"enex", Line, "end"}, Forms.iplmain.Text1.Lines.Skip(6).Take(3))
            End Sub)
    End Sub

    <Fact>
    Public Sub MakeTakesATypedExitRotationUnderOther()
        Run(Sub()
                Dim n = WithALine()
                ' Under Other the rotation comes from rexittxt, so rebuilding with 45 changes only
                ' the 90 field.
                n.rexit.SelectedItem = "Other"
                n.rexittxt.Text = "45"
                n.Button1.PerformClick()
                Assert.Equal(Line.Replace(", 90,", ", 45,"), n.result.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub RetrievePullsTheEnexLinesOutOfTheMainTextAndExitPutsThemBack()
        Run(Sub()
                ' Only the block under the first enex line is pulled out; the "# enex" line and
                ' the second enex block stay, and closing must give back the text exactly.
                Dim text = "enex" & vbLf & Line & vbLf & "end" & vbLf & "# enex" & vbLf & "enex" & vbLf & "B" & vbLf & "end"
                Forms.iplmain.Text1.Text = text
                Dim n = Forms.enex
                n.Show()
                Answer("OK")
                n.Retr.PerformClick()
                Assert.Equal({Line}, n.lst.Items.Cast(Of String)())
                Assert.Equal({"enex", "end", "# enex", "enex", "B", "end"}, Forms.iplmain.Text1.Lines)
                n.Close()
                Assert.Equal(text, Forms.iplmain.Text1.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub EditLoadsTheLineAndOkPutsItBack()
        Run(Sub()
                Dim n = WithALine()
                ' The combos are moved off their values first, so the asserts prove Edit reloaded
                ' 90 and the sky entry from the line.
                n.rexit.SelectedIndex = 0
                n.sky.SelectedIndex = 0
                n.lst.SelectedIndex = 0
                n.bedit.PerformClick()
                Assert.Equal("90", n.rexit.SelectedItem)
                Assert.Equal("Blue sky  ", n.sky.SelectedItem)
                Assert.Equal({"1", "x", "24"}, {n.xcord.Text, n.nme.Text, n.timeof.Text})
                Assert.Equal("OK", n.Button7.Text)
                ' Edit takes the line out of the list until OK puts it back.
                Assert.Empty(n.lst.Items)
                n.Button1.PerformClick()
                n.Button7.PerformClick()
                Assert.Equal({Line}, n.lst.Items.Cast(Of String)())
                Assert.Equal("1 IPL line(s) added" & Environment.NewLine & "1 IPL line(s) edited", n.lblmsg.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub DeleteAsksAndRemovesTheLine()
        Run(Sub()
                Dim n = WithALine()
                n.lst.SelectedIndex = 0
                Answer("Yes")
                n.bdel.PerformClick()
                Assert.Empty(n.lst.Items)
            End Sub)
    End Sub

    <Fact>
    Public Sub DoubleClickLoadsTheFieldsAndKeepsTheLine()
        Run(Sub()
                Dim n = WithALine()
                n.nme.Text = ""
                n.lst.SelectedIndex = 0
                ' Double-click loads the fields but leaves the line in the list.
                Raise(n.lst, "OnDoubleClick", EventArgs.Empty)
                Assert.Equal("x", n.nme.Text)
                Assert.Equal(1, n.lst.Items.Count)
                ' The second line has y where the rotation 90 was.
                n.lst.Items.Add(Line.Replace("90", "y"))
                n.lst.SelectedIndex = 1
                Answer("OK")
                Raise(n.lst, "OnDoubleClick", EventArgs.Empty)
                n.lst.SelectedIndex = 0
                n.bedit.PerformClick()
                n.lst.SelectedIndex = 0
                ' While Edit holds Line in result, this double-click on the y line must not
                ' overwrite it; the final order shows Line went back unchanged after the y line.
                Raise(n.lst, "OnDoubleClick", EventArgs.Empty)
                n.Button7.PerformClick()
                Assert.Equal({Line.Replace("90", "y"), Line}, n.lst.Items.Cast(Of String)())
            End Sub)
    End Sub

    <Fact>
    Public Sub MistakesAreCaught()
        Run(Sub()
                Dim n = Forms.enex
                n.Show()
                Answer("OK")
                ' With no line built, Add Line adds nothing.
                n.Button7.PerformClick()
                Assert.Empty(n.lst.Items)
                Answer("OK")
                ' A letter typed into a number box empties it.
                Type(n.xcord1, "q"c)
                Assert.Equal("", n.xcord1.Text)
            End Sub)
    End Sub
End Class
