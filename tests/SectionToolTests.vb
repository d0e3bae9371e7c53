''' <summary>
''' The jobs of the tools made as the Zone Maker is made: each subclass gives its form, its header,
''' its boxes in the order of the line with the values to type, and the line Make builds from them.
''' </summary>
Public MustInherit Class SectionToolTests
    ''' <summary>
    ''' This is the section keyword the tool writes its lines under, such as "cull"; as the Retrieve
    ''' test shows, a line "# cull" is not taken for it.
    ''' </summary>
    Private ReadOnly header As String
    Private ReadOnly line As String
    ''' <summary>
    ''' It is a function rather than a form, so each use reads the default instance afresh.
    ''' </summary>
    Private ReadOnly tool As Func(Of Form)
    ''' <summary>
    ''' WithALine types values(i) into boxes()(i), so there may not be more values than boxes.
    ''' </summary>
    Private ReadOnly boxes As Func(Of TextBox())
    Private ReadOnly values As String()

    Protected Sub New(ByVal header As String, ByVal line As String, ByVal tool As Func(Of Form), ByVal boxes As Func(Of TextBox()), ByVal ParamArray values As String())
        Me.header = header
        Me.line = line
        Me.tool = tool
        Me.boxes = boxes
        Me.values = values
    End Sub

    ''' <summary>
    ''' Looks the name up among the form's own top-level controls; a missing name yields Nothing,
    ''' and the caller's member access then throws.
    ''' </summary>
    Private Function Control(Of T As Control)(ByVal name As String) As T
        Return CType(tool().Controls(name), T)
    End Function

    Private Function Items() As String()
        Return Control(Of ListBox)("lst").Items.Cast(Of String)().ToArray()
    End Function

    Private Sub Click(ByVal name As String)
        Control(Of Button)(name).PerformClick()
    End Sub

    ''' <summary>
    ''' Types every value into its box, then Button1 makes the line into result and Button7 adds it
    ''' to lst, leaving one line listed and one addition counted.
    ''' </summary>
    Private Sub WithALine()
        tool().Show()
        For i = 0 To values.Length - 1
            boxes()(i).Text = values(i)
        Next
        Click("Button1")
        Click("Button7")
    End Sub

    <Fact>
    Public Sub MakeAddLineAndExitWriteTheLineUnderTheHeader()
        Run(Sub()
                ' Starting from a new main text puts the header in place for Exit (Button2) to
                ' write under.
                Forms.iplmain.NewToolStripMenuItem.PerformClick()
                WithALine()
                Assert.Equal(line, Control(Of TextBox)("result").Text)
                Assert.Equal({line}, Items())
                Assert.Equal("1 IPL line(s) added" & Environment.NewLine & "0 IPL line(s) edited", Control(Of Label)("lblmsg").Text)
                Click("Button2")
                Dim lines = Forms.iplmain.Text1.Lines
                ' Array.IndexOf finds the first line equal to the header, and the three lines from
                ' there must be the header, the made line and end.
                Assert.Equal({header, line, "end"}, lines.Skip(Array.IndexOf(lines, header)).Take(3))
            End Sub)
    End Sub

    <Fact>
    Public Sub RetrievePullsTheSectionLinesOutOfTheMainTextAndExitPutsThemBack()
        Run(Sub()
                ' There are two lines in the first section, a commented copy of the header before
                ' it and a second section holding "0" after it, so only the first section's two
                ' lines may be taken.
                Dim text = "# " & header & vbLf & header & vbLf & line & vbLf & line & vbLf & "end" & vbLf & header & vbLf & "0" & vbLf & "end"
                Forms.iplmain.Text1.Text = text
                tool().Show()
                Answer("OK")
                Click("Retr")
                Assert.Equal({line, line}, Items())
                Assert.Equal({"# " & header, header, "end", header, "0", "end"}, Forms.iplmain.Text1.Lines)
                Assert.False(Control(Of Button)("Retr").Enabled)
                Assert.True(Control(Of Button)("bedit").Enabled)
                Click("Button2")
                ' Exit restores the text exactly, vbLf separators included, because the whole
                ' string is compared.
                Assert.Equal(text, Forms.iplmain.Text1.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub EditLoadsTheLineAndOkPutsItBack()
        Run(Sub()
                WithALine()
                ' Clearing the boxes first shows that Edit, not the earlier typing, is what fills
                ' them.
                For Each b In boxes()
                    b.Text = ""
                Next
                Control(Of ListBox)("lst").SelectedIndex = 0
                Click("bedit")
                Assert.Equal(values, boxes().Select(Function(b) b.Text))
                Assert.Equal("OK", Control(Of Button)("Button7").Text)
                ' While a line is being edited it is out of the list and Button7 reads OK; Make
                ' and then OK put it back and count one edit.
                Assert.Empty(Items())
                Click("Button1")
                Click("Button7")
                Assert.Equal({line}, Items())
                Assert.Equal("1 IPL line(s) added" & Environment.NewLine & "1 IPL line(s) edited", Control(Of Label)("lblmsg").Text)
                Assert.Equal("Add Line", Control(Of Button)("Button7").Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub DeleteAsksAndRemovesTheLine()
        Run(Sub()
                WithALine()
                Control(Of ListBox)("lst").SelectedIndex = 0
                ' Delete asks first; this Yes answers it, and the harness fails the test if no
                ' window asks.
                Answer("Yes")
                Click("bdel")
                Assert.Empty(Items())
            End Sub)
    End Sub

    <Fact>
    Public Sub DoubleClickLoadsTheFieldsAndKeepsTheLine()
        Run(Sub()
                WithALine()
                For Each b In boxes()
                    b.Text = ""
                Next
                Control(Of ListBox)("lst").SelectedIndex = 0
                Raise(Control(Of ListBox)("lst"), "OnDoubleClick", EventArgs.Empty)
                Assert.Equal(values, boxes().Select(Function(b) b.Text))
                Assert.Equal({line}, Items())
                Assert.Equal("Add Line", Control(Of Button)("Button7").Text)
                ' With "0" listed second, Edit takes the made line out and leaves {"0"};
                ' double-clicking "0" mid-edit leaves the pending edit alone, and OK appends the
                ' line after it, giving {"0", line}.
                Control(Of ListBox)("lst").Items.Add("0")
                Click("bedit")
                Control(Of ListBox)("lst").SelectedIndex = 0
                Raise(Control(Of ListBox)("lst"), "OnDoubleClick", EventArgs.Empty)
                Click("Button7")
                Assert.Equal({"0", line}, Items())
            End Sub)
    End Sub

    <Fact>
    Public Sub MistakesAreCaught()
        Run(Sub()
                tool().Show()
                Answer("OK")
                Click("Button7")
                Assert.Empty(Items())
                Dim x = Control(Of TextBox)("xcord")
                x.Text = "12"
                Answer("OK")
                ' The box held "12" and ends empty, so the key handler both clears the box and
                ' marks the key handled; Type inserts any key left unhandled.
                Type(x, "e"c)
                Assert.Equal("", x.Text)
            End Sub)
    End Sub
End Class

Public Class CullTests
    Inherits SectionToolTests

    Public Sub New()
        ' Nine values are typed, yet the made line has eleven fields, because Make adds a 0 after
        ' the fifth value and another at the end.
        MyBase.New("cull", "1, 2, 3, 4, 5, 0, 6, 7, 8, 9, 0", Function() Forms.cull,
                   Function() {Forms.cull.xcord, Forms.cull.ycord, Forms.cull.zcord, Forms.cull.lenx, Forms.cull.leny, Forms.cull.widx, Forms.cull.widy, Forms.cull.topz, Forms.cull.flag},
                   "1", "2", "3", "4", "5", "6", "7", "8", "9")
    End Sub
End Class

Public Class GarageTests
    Inherits SectionToolTests

    Public Sub New()
        ' The name "Door, One" holds a comma and goes into the line unchanged as its last text.
        MyBase.New("grge", "1, 2, 3, 4, 5, 6, 7, 8, 0, 5, Door, One", Function() Forms.grge,
                   Function() {Forms.grge.xcord, Forms.grge.ycord, Forms.grge.zcord, Forms.grge.linex, Forms.grge.liney, Forms.grge.cubex, Forms.grge.cubey, Forms.grge.cubez, Forms.grge.door, Forms.grge.type, Forms.grge.nme},
                   "1", "2", "3", "4", "5", "6", "7", "8", "0", "5", "Door, One")
    End Sub
End Class

Public Class AudioTests
    Inherits SectionToolTests

    Public Sub New()
        ' The seven values come out in the order they were typed, with nothing added.
        MyBase.New("auzo", "Bar Music, 12, 1, 3, 4, 5, 20", Function() Forms.audio,
                   Function() {Forms.audio.nme, Forms.audio.sound, Forms.audio.onoff, Forms.audio.xcord, Forms.audio.ycord, Forms.audio.zcord, Forms.audio.radius},
                   "Bar Music", "12", "1", "3", "4", "5", "20")
    End Sub
End Class
