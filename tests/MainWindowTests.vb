''' <summary>
''' Drives the main window's menus and buttons and checks the editor text, the title, the path shown
''' in lblmsg, the savechk flag and files written to the temporary folder. Each test takes a fresh
''' random .ipl path from NewPath, so no two tests share a file. Dialog replies are given with
''' Answer before the action that needs them, in the order they are expected. File text is read back
''' with CRLF turned into LF, so the asserts hold whichever line ending a save writes.
''' </summary>
Public Class MainWindowTests
    ''' <summary>
    ''' Only a name is made and no file is created, so the tests write or create the file themselves
    ''' when they need one.
    ''' </summary>
    Private Shared Function NewPath() As String
        Return IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName() & ".ipl")
    End Function

    <Fact>
    Public Sub NewFillsTheTemplateAndMarksItUnsaved()
        Run(Sub()
                Dim m = Forms.iplmain
                m.NewToolStripMenuItem.PerformClick()
                ' The template is eight sections, each a header followed by end, in this order.
                Assert.Equal({"inst", "end", "cull", "end", "grge", "end", "enex", "end", "pick", "end", "cars", "end", "zone", "end", "auzo", "end"}, m.Text1.Lines)
                ' A new template counts as unsaved, which the * in the title also shows.
                Assert.True(m.savechk)
                Assert.Equal("IPL Helper - New*", m.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub SaveOfNewTextAsksForAPathAndWritesTheCreatedByHeader()
        Run(Sub()
                Dim m = Forms.iplmain
                Dim path = NewPath()
                m.NewToolStripMenuItem.PerformClick()
                m.Save.FileName = path
                Answer("Save")
                m.MenuItem5.PerformClick()
                ' Saving text that has no path asks for one and writes the created-by header above
                ' the text.
                Assert.StartsWith("# IPL Created By IPL Helper" & vbLf & "inst", IO.File.ReadAllText(path).Replace(vbCrLf, vbLf))
                Assert.Equal(path, m.lblmsg.Text)
                Assert.False(m.savechk)
                Assert.DoesNotContain("*", m.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub SaveToTheCurrentPathAddsTheEditedByHeaderOnce()
        Run(Sub()
                Dim m = Forms.iplmain
                Dim path = NewPath()
                IO.File.WriteAllText(path, "inst" & vbLf & "end")
                m.Open.FileName = path
                Answer("Open")
                m.OpenToolStripMenuItem.PerformClick()
                m.Text1.Text = "pick" & vbLf & "end"
                ' Saving twice to the opened path must leave a single edited-by header, and the
                ' file's old text is replaced by the editor's.
                m.MenuItem5.PerformClick()
                m.MenuItem5.PerformClick()
                Assert.Equal("# IPL Edited By IPL Helper" & vbLf & "pick" & vbLf & "end", IO.File.ReadAllText(path).Replace(vbCrLf, vbLf).TrimEnd())
                Assert.False(m.savechk)
            End Sub)
    End Sub

    <Fact>
    Public Sub SaveAsWritesTheCreatedByHeaderAndMakesThePathCurrent()
        Run(Sub()
                Dim m = Forms.iplmain
                Dim path = NewPath()
                m.Text1.Text = "# IPL Edited By IPL Helper" & vbLf & "cars" & vbLf & "end"
                m.Save.FileName = path
                Answer("Save")
                m.MenuItem7.PerformClick()
                ' Save As puts its created-by header above an existing edited-by header rather
                ' than replacing it.
                Assert.StartsWith("# IPL Created By IPL Helper" & vbLf & "# IPL Edited By IPL Helper", IO.File.ReadAllText(path).Replace(vbCrLf, vbLf))
                Assert.Equal(path, m.lblmsg.Text)
                Assert.False(m.savechk)
            End Sub)
    End Sub

    <Fact>
    Public Sub OpenLoadsTheFileShowsItsPathAndCountsAsSaved_AnUnreadableFileChangesNothing()
        Run(Sub()
                Dim m = Forms.iplmain
                Dim path = NewPath()
                IO.File.WriteAllText(path, "zone" & vbLf & "end")
                m.Open.FileName = path
                Answer("Open")
                m.OpenToolStripMenuItem.PerformClick()
                Assert.Equal({"zone", "end"}, m.Text1.Lines)
                Assert.Equal(path, m.lblmsg.Text)
                Assert.False(m.savechk)
                ' A successful open enables MenuItem7.
                Assert.True(m.MenuItem7.Enabled)
                ' The stream holds the file with FileShare.None, so the open below cannot read it;
                ' the second reply answers the dialog that follows, and the text and path from the
                ' first open must stay.
                Using locked As New IO.FileStream(NewPath(), IO.FileMode.CreateNew, IO.FileAccess.Write, IO.FileShare.None)
                    m.Open.FileName = locked.Name
                    Answer("Open", "OK")
                    m.OpenToolStripMenuItem.PerformClick()
                End Using
                Assert.Equal({"zone", "end"}, m.Text1.Lines)
                Assert.Equal(path, m.lblmsg.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub ResetEmptiesTheTextAndForgetsThePath()
        Run(Sub()
                Dim m = Forms.iplmain
                m.Text1.Text = "inst"
                m.lblmsg.Text = "/tmp/a.ipl"
                ' Reset empties the text, forgets the path, clears savechk, disables MenuItem5 and
                ' drops the * from the title.
                m.ResetToolStripMenuItem.PerformClick()
                Assert.Equal("", m.Text1.Text)
                Assert.Equal("NO IPL FOUND", m.lblmsg.Text)
                Assert.False(m.savechk)
                Assert.False(m.MenuItem5.Enabled)
                Assert.Equal("IPL Helper - New", m.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub ClosingWithUnsavedTextAsks_CancelStaysOpen_NoCloses()
        Run(Sub()
                Dim m = Forms.iplmain
                m.NewToolStripMenuItem.PerformClick()
                ' Cancel on the closing question keeps the window open, while No closes it without
                ' saving.
                Answer("Cancel")
                m.Close()
                Assert.True(m.Visible)
                Answer("No")
                m.Close()
                Assert.True(m.IsDisposed)
            End Sub)
    End Sub

    <Fact>
    Public Sub ASaveAfterACloseWhoseSaveWasCancelledDoesNotEndTheProgram()
        Run(Sub()
                Dim m = Forms.iplmain
                Dim path = NewPath()
                m.NewToolStripMenuItem.PerformClick()
                ' Yes to saving and then Cancel in the save dialog must leave the window and NIcon
                ' visible, and a later save must still write the file and clear savechk.
                Answer("Yes", "Cancel")
                m.Close()
                Assert.True(m.Visible)
                Assert.True(m.NIcon.Visible)
                m.Save.FileName = path
                Answer("Save")
                m.MenuItem5.PerformClick()
                Assert.True(IO.File.Exists(path))
                Assert.False(m.savechk)
            End Sub)
    End Sub

    <Fact>
    Public Sub HelpShowsTheQuestionButtonsAndOneHidesThemAll()
        Run(Sub()
                Dim m = Forms.iplmain
                Dim help = {m.hweap, m.hvehicles, m.hcull, m.hzone, m.henex, m.hgarage, m.hjumps, m.haudio}
                ' One click on any question button, with two replies, hides all eight.
                m.HelpToolStripMenuItem2.PerformClick()
                Assert.All(help, Sub(b) Assert.True(b.Visible))
                Answer("OK", "OK")
                m.hzone.PerformClick()
                Assert.All(help, Sub(b) Assert.False(b.Visible))
            End Sub)
    End Sub

    <Fact>
    Public Sub JumpsPlacerSaysItIsNotAvailable()
        Run(Sub()
                ' The jumps button only shows a message.
                Answer("OK")
                Forms.iplmain.Button7.PerformClick()
            End Sub)
    End Sub

    <Fact>
    Public Sub EditorCutCopyPasteSelectAllAndUndo()
        Run(Sub()
                Dim m = Forms.iplmain
                m.Text1.Text = "abc"
                m.sall.PerformClick()
                Assert.Equal("abc", m.Text1.SelectedText)
                m.copy.PerformClick()
                ' Copy enables Paste.
                Assert.True(m.paste.Enabled)
                m.cut.PerformClick()
                Assert.Equal("", m.Text1.Text)
                m.paste.PerformClick()
                m.paste.PerformClick()
                Assert.Equal("abcabc", m.Text1.Text.TrimEnd())
                ' Undo after typing d over the selection brings back abcabc.
                m.Text1.SelectedText = "d"
                m.undo.PerformClick()
                Assert.Equal("abcabc", m.Text1.Text.TrimEnd())
            End Sub)
    End Sub

    <Fact>
    Public Sub TheCordsTellerLinkHandsItsAddressToTheOpenerAndTheProgramGoesOn()
        Run(Sub()
                Dim m = Forms.iplmain
                Dim dir = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName
                Dim opener = IO.Path.Combine(dir, "xdg-open")
                ' The script writes its first argument to a .tmp file and then renames it to .url,
                ' so the .url file appears only once it is complete.
                IO.File.WriteAllText(opener, "#!/bin/sh" & vbLf & "echo ""$1"" > ""$0.tmp"" && mv ""$0.tmp"" ""$0.url""" & vbLf)
                Process.Start("chmod", "+x " & opener).WaitForExit()
                Dim path = Environment.GetEnvironmentVariable("PATH")
                ' The folder goes first on PATH so this script is found before any other of the
                ' same name.
                Environment.SetEnvironmentVariable("PATH", dir & ":" & path)
                Try
                    Raise(m.LinkLabel1, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(m.LinkLabel1.Links(0)))
                Finally
                    ' PATH is put back even if raising the click throws.
                    Environment.SetEnvironmentVariable("PATH", path)
                End Try
                Dim waited = Stopwatch.StartNew()
                ' The opener runs apart from the test, so the test polls every 50 ms for up to 10
                ' seconds for the .url file.
                Do Until IO.File.Exists(opener & ".url") OrElse waited.ElapsedMilliseconds > 10000
                    Threading.Thread.Sleep(50)
                Loop
                ' The opener must have been handed the link's address, and the window must still
                ' be open afterwards.
                Assert.Equal("http://www.mods.example/show.php?id=1849", IO.File.ReadAllText(opener & ".url").Trim())
                Assert.True(m.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub AboutOpensAndCloses()
        Run(Sub()
                Answer("OK")
                Forms.iplmain.HelpToolStripMenuItem1.PerformClick()
                ' The about window opened from the menu is no longer visible once its dialog is
                ' answered.
                Assert.False(Forms.about.Visible)
            End Sub)
    End Sub
End Class
