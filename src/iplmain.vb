''' <summary>
''' Main editor window: a rich text box holds the IPL text, and buttons and menus open the entry
''' forms, load and save files, and show or hide a row of help buttons. The label lblmsg doubles as
''' the current path, with the text "NO IPL FOUND" meaning no file yet, and savechk marks unsaved
''' edits. Text1_TextChanged sets that flag and the title's asterisk, while openfile, SaveFile and
''' saveas clear them again. SaveFile writes to the path in lblmsg or asks for one, and may put a
''' marker line before the text. Closing the form runs checkUnSavedData, which can save and end the
''' program through the quitting flag, or call the close off.
''' </summary>
Public Class iplmain
    ''' <summary>
    ''' Set only by the close prompt. Once set, a successful SaveFile ends the program with End
    ''' instead of returning. The prompt clears it again when that save did not end the program,
    ''' so a later save returns as usual.
    ''' </summary>
    Private quitting As Boolean = False
    ''' <summary>
    ''' Button1 to Button6 and Button8 each have a menu twin further down (MenuItem18 to MenuItem23
    ''' and MenuItem30) that opens the same form with Show.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        weapon.Show()
    End Sub
    ''' <summary>
    ''' MsgBox is modal, so the audio form opens only after this note is dismissed.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        MsgBox("Only For Type II Audios, For More Information Log Onto:" & Environment.NewLine & _
"http://www.gtaforums.com" & Environment.NewLine & _
"GTAForums.com » GTA Modding » Editing Discussion » Maps » IPL Definitions")
        audio.Show()
    End Sub
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        grge.Show()
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        cull.Show()
    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        zone.Show()
    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        enex.Show()
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Vehiclesp.Show()
    End Sub
    ''' <summary>
    ''' Each help button shows what its section does, then a STATUS box, then hides all eight help
    ''' buttons. One answer therefore uses up the row until MenuItem16 or HelpToolStripMenuItem2
    ''' shows it again.
    ''' </summary>
    Private Sub hweap_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hweap.Click
        MsgBox("Its used to creates permanent weapon pickups.")
        MsgBox("No limit, 0% Unknown.", MsgBoxStyle.Information, "STATUS")
        haudio.Visible = False
        hweap.Visible = False
        hvehicles.Visible = False
        hcull.Visible = False
        hzone.Visible = False
        henex.Visible = False
        hgarage.Visible = False
        hjumps.Visible = False

    End Sub
    Private Sub hvehicles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hvehicles.Click
        MsgBox("Its used to creates permanent vehicles placed.")
        MsgBox("No limit, 5% Unknown.", MsgBoxStyle.Information, "STATUS")
        haudio.Visible = False
        hweap.Visible = False
        hvehicles.Visible = False
        hcull.Visible = False
        hzone.Visible = False
        henex.Visible = False
        hgarage.Visible = False
        hjumps.Visible = False

    End Sub
    Private Sub hcull_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hcull.Click
        MsgBox("Its used to creates Rainfree zones, Wastefree zones, Map reflections, TV screens, and Temporary camera movements.")
        MsgBox("For limit, check yourself, 0% Unknown.", MsgBoxStyle.Information, "STATUS")
        haudio.Visible = False
        hweap.Visible = False
        hvehicles.Visible = False
        hcull.Visible = False
        hzone.Visible = False
        henex.Visible = False
        hgarage.Visible = False
        hjumps.Visible = False

    End Sub
    Private Sub hzone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hzone.Click
        MsgBox("Zone is created like cube and as you enter that place ,then the name of the zone will be appears left-down of the screen in game.For name you must add a entry in gxt file and write the zone name in entry.Zone wont work if there is already original zone(which all are in ''info.zon'') is located at that place.There is also a limit for zone in SA that you can add only one zone.")
        MsgBox("Limited, 0% Unknown.", MsgBoxStyle.Information, "STATUS")
        haudio.Visible = False
        hweap.Visible = False
        hvehicles.Visible = False
        hcull.Visible = False
        hzone.Visible = False
        henex.Visible = False
        hgarage.Visible = False
        hjumps.Visible = False

    End Sub
    Private Sub henex_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles henex.Click
        MsgBox("Its used to teleport CJ to any other place.")
        MsgBox("For limit, check yourself, 10% Unknown.", MsgBoxStyle.Information, "STATUS")
        haudio.Visible = False
        hweap.Visible = False
        hvehicles.Visible = False
        hcull.Visible = False
        hzone.Visible = False
        henex.Visible = False
        hgarage.Visible = False
        hjumps.Visible = False

    End Sub
    Private Sub hgarage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hgarage.Click
        MsgBox("Its used to create garages, There is also a limit for garages in SA that you can add only one garage. If you want to add 2 or more garages then you must delete garages which all are in original IPLs.")
        MsgBox("Limited, 0% Unknown.", MsgBoxStyle.Information, "STATUS")
        haudio.Visible = False
        hweap.Visible = False
        hvehicles.Visible = False
        hcull.Visible = False
        hzone.Visible = False
        henex.Visible = False
        hgarage.Visible = False
        hjumps.Visible = False

    End Sub
    ''' <summary>
    ''' hjumps shows no message; it only hides the row.
    ''' </summary>
    Private Sub hjumps_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hjumps.Click
        haudio.Visible = False
        hweap.Visible = False
        hvehicles.Visible = False
        hcull.Visible = False
        hzone.Visible = False
        henex.Visible = False
        hgarage.Visible = False
        hjumps.Visible = False

    End Sub
    Private Sub haudio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles haudio.Click
        MsgBox("Its used to creates an audio if you enter the zone.")
        MsgBox("For limit check yourself, 0% Unknown.", MsgBoxStyle.Information, "STATUS")
        haudio.Visible = False
        hweap.Visible = False
        hvehicles.Visible = False
        hcull.Visible = False
        hzone.Visible = False
        henex.Visible = False
        hgarage.Visible = False
        hjumps.Visible = False

    End Sub
    ''' <summary>
    ''' Button7 opens no form; it only shows this notice.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        MsgBox("Not Available At The Moment.")
    End Sub
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Mono on Unix no longer hands a web address to the desktop's opener, so xdg-open gets it.
        If Environment.OSVersion.Platform = PlatformID.Unix Then
            Process.Start("xdg-open", "http://www.mods.example/show.php?id=1849")
        Else
            Process.Start("http://www.mods.example/show.php?id=1849")
        End If
    End Sub
    ''' <summary>
    ''' Shows all eight help buttons. iplnew, ResetToolStripMenuItem and a click on any help button
    ''' hide them again.
    ''' </summary>
    Private Sub MenuItem16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem16.Click
        haudio.Visible = True
        hweap.Visible = True
        hvehicles.Visible = True
        hcull.Visible = True
        hzone.Visible = True
        henex.Visible = True
        hgarage.Visible = True
        hjumps.Visible = True
    End Sub
    ''' <summary>
    ''' Saves to the path held in lblmsg, or asks for one when lblmsg still reads "NO IPL FOUND". A
    ''' new file gets the "Created" marker line before the text. An existing file is written as it
    ''' is when the text already holds either IPL Helper marker, and otherwise gets the "Edited"
    ''' marker first. After a write, lblmsg shows the path and the program ends if quitting is set;
    ''' otherwise savechk and the title's asterisk are cleared. An exception, such as a path that
    ''' can't be opened, is caught and reported.
    ''' </summary>
    Private Function SaveFile() As Boolean
        Try
            Dim path As String
            Dim writer As System.IO.StreamWriter

            Dim s As String = Text1.Text
            ' "NO IPL FOUND" is the sentinel that iplnew and Reset leave in lblmsg. Any other text
            ' is taken as the file path.
            If lblmsg.Text = "NO IPL FOUND" Then
                ' Cancelling leaves the text, savechk and quitting as they were. checkUnSavedData
                ' then sees the function return and calls off the close.
                If Save.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Function
                path = Save.FileName
                If Save.FileName <> "" Then
                    writer = New System.IO.StreamWriter(path)
                    ' Trace: a new skeleton saved once becomes this marker line plus the text, but
                    ' Text1 itself gets no marker. A second Save to the same path therefore takes
                    ' the other branch and writes the "Edited" marker instead.
                    writer.WriteLine("# IPL Created By IPL Helper")
                    writer.WriteLine(s)
                    writer.Flush()
                    writer.Close()
                    lblmsg.Text = path
                    lblmsg.TextAlign = ContentAlignment.MiddleLeft
                    lblmsg.Font = New Font("Microsoft Sans Serif", 8.25)

                    ' End stops the process at once, so the lines after it never run. This is how
                    ' the close prompt's Yes finishes the program.
                    If quitting = True Then
                        End
                    End If
                    savechk = False
                    Me.Text = Me.Text.Replace("*", "")
                End If
            Else
                path = lblmsg.Text
                ' The writer is made before the marker test, so the file is overwritten, not
                ' appended to, whichever branch follows.
                writer = New System.IO.StreamWriter(path)
                ' InStr returns the 1-based position of the marker, or 0 when it is absent. VB
                ' treats any nonzero position as True, so a marker anywhere in the text counts,
                ' not only on the first line.
                If InStr(Text1.Text, "# IPL Edited By IPL Helper") Then
                    writer.WriteLine(s)
                    writer.Flush()
                    writer.Close()
                    lblmsg.Text = path
                    lblmsg.TextAlign = ContentAlignment.MiddleLeft
                    lblmsg.Font = New Font("Microsoft Sans Serif", 8.25)

                    If quitting = True Then
                        End
                    End If
                    savechk = False
                    Me.Text = Me.Text.Replace("*", "")

                ElseIf InStr(Text1.Text, "# IPL Created By IPL Helper") Then
                    writer.WriteLine(s)
                    writer.Flush()
                    writer.Close()
                    lblmsg.Text = path
                    lblmsg.TextAlign = ContentAlignment.MiddleLeft
                    lblmsg.Font = New Font("Microsoft Sans Serif", 8.25)

                    If quitting = True Then
                        End
                    End If
                    savechk = False
                    Me.Text = Me.Text.Replace("*", "")
                ElseIf InStr(Text1.Text, "# IPL Created By IPL Adjuster") = -1 Then
                    writer.WriteLine(s)
                    writer.Flush()
                    writer.Close()
                    lblmsg.Text = path
                    lblmsg.TextAlign = ContentAlignment.MiddleLeft
                    lblmsg.Font = New Font("Microsoft Sans Serif", 8.25)

                    If quitting = True Then
                        End
                    End If
                    savechk = False
                    Me.Text = Me.Text.Replace("*", "")
                ElseIf InStr(Text1.Text, "# IPL Created By IPL Notepad") = -1 Then
                    writer.WriteLine(s)
                    writer.Flush()
                    writer.Close()
                    lblmsg.Text = path
                    lblmsg.TextAlign = ContentAlignment.MiddleLeft
                    lblmsg.Font = New Font("Microsoft Sans Serif", 8.25)

                    If quitting = True Then
                        End
                    End If
                    savechk = False
                    Me.Text = Me.Text.Replace("*", "")
                Else
                    ' Text with neither IPL Helper marker gets the "Edited" marker line ahead of
                    ' it. The marker goes into the file only, not into Text1.
                    writer.WriteLine("# IPL Edited By IPL Helper")
                    writer.WriteLine(s)
                    writer.Flush()
                    writer.Close()
                    lblmsg.Text = path
                    lblmsg.TextAlign = ContentAlignment.MiddleLeft
                    lblmsg.Font = New Font("Microsoft Sans Serif", 8.25)

                    If quitting = True Then
                        End
                    End If
                    savechk = False
                    Me.Text = Me.Text.Replace("*", "")

                End If
            End If
        Catch
            ' On failure lblmsg and savechk keep their values. When called from the close prompt,
            ' the close is then called off.
            MsgBox("IPL not Saved due to some problem, please try again.", MsgBoxStyle.Information)
        End Try
    End Function
    ''' <summary>
    ''' Returns True when the form may close, and does so at once when there are no unsaved edits.
    ''' Yes saves with quitting set, so a good save ends the program inside SaveFile. No drops the
    ''' edits and lets the close go ahead. Cancel keeps the form open.
    ''' </summary>
    Private Function checkUnSavedData() As Boolean
        If savechk = True Then
            Select Case MessageBox.Show("The file has changed. Do you want to save changes?", "IPL HELPER", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
                Case Windows.Forms.DialogResult.Yes
                    quitting = True
                    ' The tray icon is hidden before the save, so it is already gone if End stops
                    ' the process inside SaveFile.
                    NIcon.Visible = False
                    ' Still running here means the save did not finish, so the close is called off
                    ' and the tray icon comes back.
                    SaveFile()
                    quitting = False
                    NIcon.Visible = True
                    Return False
                Case Windows.Forms.DialogResult.No
                    ' Clearing the flag drops the edits, so the close goes ahead without another
                    ' prompt.
                    savechk = False
                    Return True
                Case Windows.Forms.DialogResult.Cancel
                    Return False
            End Select
        End If
        Return True
    End Function
    ''' <summary>
    ''' Unsaved-edits flag. Text1_TextChanged sets it for nonempty text; it is cleared by an open, a
    ''' save, an empty text and the No answer. It is Friend, so it can be reached from elsewhere in
    ''' the assembly.
    ''' </summary>
    Friend savechk As Boolean
    ''' <summary>
    ''' Runs on every edit and on each assignment to Text1.Text, including those in openfile, iplnew
    ''' and Reset. The dirty flag and the menu states therefore follow every change.
    ''' </summary>
    Private Sub Text1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Text1.TextChanged
        ' Windows' rich edit keeps every line break as one LF, and the tools count them so. Mono keeps
        ' CR LF and a lone CR as they are given, so they are made one LF here.
        If InStr(Text1.Text, vbCr) Then
            ' Trace: "a" CR LF "b" CR "c" becomes "a" LF "b" LF "c". CR LF is replaced first so
            ' that it becomes one LF, not two. Assigning Text raises TextChanged again, and that
            ' second pass, finding no CR, does the flag work, so this pass stops here.
            Text1.Text = Replace(Replace(Text1.Text, vbCrLf, vbLf), vbCr, vbLf)
            Exit Sub
        End If
        ' Mono's rich text box also keeps a stale selection once its text is replaced, so that the
        ' tools' SelectionStart and SelectionLength would cut nothing. Selecting anew clears it.
        Text1.Select(Text1.SelectionStart, Text1.SelectionLength)
        ' Empty text leaves nothing to save, so Save and Save As are turned off in both menus and
        ' the text counts as clean.
        If Text1.Text = "" Then
            MenuItem7.Enabled = False
            MenuItem5.Enabled = False
            MenuItem26.Enabled = False
            MenuItem25.Enabled = False
            savechk = False
            Me.Text = Me.Text.Replace("*", "")

        Else
            MenuItem26.Enabled = True
            MenuItem25.Enabled = True
            MenuItem7.Enabled = True
            MenuItem5.Enabled = True
            savechk = True
            ' The asterisk is added only when the title lacks one, so repeated edits keep a single
            ' mark. The saves and openfile take it off.
            If InStr(Me.Text, "*") Then
            Else
                Me.Text = Me.Text + "*"
            End If
        End If
    End Sub
    Private Sub MenuItem24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem24.Click
        Call openfile()
    End Sub
    Private Sub MenuItem15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem15.Click
        Me.Close()
    End Sub
    Private Sub MenuItem17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem17.Click
        about.ShowDialog()
    End Sub
    ''' <summary>
    ''' MenuItem25 and MenuItem5 both save, and MenuItem26 and MenuItem7 both run Save As. These
    ''' four are the items Text1_TextChanged turns on and off.
    ''' </summary>
    Private Sub MenuItem25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem25.Click
        SaveFile()
    End Sub
    Private Sub MenuItem26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem26.Click
        Call saveas()
    End Sub
    ''' <summary>
    ''' A False from the prompt, whether from Cancel or from a save that returned, keeps the window
    ''' open by cancelling the close.
    ''' </summary>
    Private Sub iplmain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        If checkUnSavedData() = False Then
            e.Cancel = True
        Else
        End If
    End Sub
    Private Sub MenuItem28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub
    ''' <summary>
    ''' Loads the chosen file into Text1 and makes it the current file. Cancelling the dialog
    ''' changes nothing.
    ''' </summary>
    Public Sub openfile()
        Dim Start As Integer
        If Open.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
        Try
            If System.IO.File.Exists(Open.FileName) = True Then
                Dim reader As System.IO.StreamReader
                reader = System.IO.File.OpenText(Open.FileName)
                ' Setting Text raises TextChanged, which sets savechk and puts an asterisk in the
                ' title. The lines after the Try undo both, so they must come after the load.
                Text1.Text = reader.ReadToEnd
                reader.Close()
            End If
            ' Puts the caret at the start of the loaded text with nothing selected.
            Text1.SelectionStart = 0
            Text1.SelectionLength = 0
        Catch
            ' A file that can't be read leaves the text and its path as they were, so a later Save
            ' doesn't write this text over the chosen file.
            MsgBox("IPL not Opened due to some problem, please try again.", MsgBoxStyle.Information)
            Exit Sub
        End Try
        savechk = False
        lblmsg.Text = Open.FileName
        lblmsg.TextAlign = ContentAlignment.MiddleLeft
        lblmsg.Font = New Font("Microsoft Sans Serif", 8.25)
        MenuItem7.Enabled = True
        MenuItem5.Enabled = True
        ' Trace: for C:\maps\a.ipl, InStrRev finds the last backslash at 8 of 13 characters, and
        ' Mid(name, 9, 5) gives a.ipl. With no backslash, Start is 0 and the whole name is kept.
        ' The title is set whole, so the asterisk from loading is gone.
        Start = InStrRev(Open.FileName, "\")
        Me.Text = "IPL Helper - " & Mid(Open.FileName, Start + 1, Open.FileName.Length - Start)
    End Sub
    ''' <summary>
    ''' Always asks for a path and makes it the current file. Unlike SaveFile, it ignores quitting
    ''' and never ends the program.
    ''' </summary>
    Public Sub saveas()
        Dim writer As System.IO.StreamWriter
        If Save.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
        Dim s As String = Text1.Text
        Dim path As String = Save.FileName
        If Save.FileName <> "" Then
            writer = New System.IO.StreamWriter(path)
            ' Only the "Created" marker is looked for here. Text without it, even text holding the
            ' "Edited" marker, gets the "Created" line first.
            If InStr(Text1.Text, "# IPL Created By IPL Helper") Then
                writer.WriteLine(s)
                writer.Flush()
                ' lblmsg takes the new path, so later plain saves go to this file.
                lblmsg.Text = path
                lblmsg.TextAlign = ContentAlignment.MiddleLeft
                lblmsg.Font = New Font("Microsoft Sans Serif", 8.25)
                writer.Close()
                savechk = False
                Me.Text = Me.Text.Replace("*", "")
            Else
                writer.WriteLine("# IPL Created By IPL Helper")
                writer.WriteLine(s)
                writer.Flush()
                lblmsg.Text = path
                lblmsg.TextAlign = ContentAlignment.MiddleLeft
                lblmsg.Font = New Font("Microsoft Sans Serif", 8.25)
                writer.Close()
                savechk = False
                Me.Text = Me.Text.Replace("*", "")

            End If
        End If
    End Sub

    ''' <summary>
    ''' Starts a fresh IPL. It hides the help buttons and fills Text1 with eight empty sections,
    ''' each a header line and an end line. It also sets lblmsg to the sentinel, so the first Save
    ''' asks for a path.
    ''' </summary>
    Public Sub iplnew()
        haudio.Visible = False
        hweap.Visible = False
        hvehicles.Visible = False
        hcull.Visible = False
        hzone.Visible = False
        henex.Visible = False
        hgarage.Visible = False
        hjumps.Visible = False
        ' The lines are joined with Chr(10) alone, the LF form that Text1_TextChanged keeps, so
        ' that handler skips its rewrite. The handler still sets savechk, and the title below gets
        ' its asterisk directly.
        Text1.Text = "inst" + Chr(10) + "end" + Chr(10) + "cull" + Chr(10) + "end" + Chr(10) + "grge" + Chr(10) + "end" + Chr(10) + "enex" + Chr(10) + "end" + Chr(10) + "pick" + Chr(10) + "end" + Chr(10) + "cars" + Chr(10) + "end" + Chr(10) + "zone" + Chr(10) + "end" + Chr(10) + "auzo" + Chr(10) + "end"
        ' Bold centred text marks the no-file state. The save paths set a regular left-aligned
        ' font once a path is shown.
        lblmsg.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        lblmsg.Text = "NO IPL FOUND"
        lblmsg.TextAlign = ContentAlignment.MiddleCenter
        Me.Text = "IPL Helper - New*"
    End Sub

    Private Sub MenuItem29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem29.Click
        Call iplnew()
    End Sub
    Private Sub MenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem18.Click
        weapon.Show()
    End Sub
    Private Sub MenuItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem19.Click
        Vehiclesp.Show()
    End Sub
    Private Sub MenuItem20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem20.Click
        cull.Show()
    End Sub
    Private Sub MenuItem21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem21.Click
        zone.Show()
    End Sub
    Private Sub MenuItem22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem22.Click
        enex.Show()
    End Sub
    Private Sub MenuItem23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem23.Click
        grge.Show()
    End Sub
    Private Sub MenuItem30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem30.Click
        MsgBox("Only For Type II Audios, For More Information Log Onto:" & Environment.NewLine & _
"http://www.gtaforums.com" & Environment.NewLine & _
"GTAForums.com » GTA Modding » Editing Discussion » Maps » IPL Definitions")
        audio.Show()
    End Sub
    ''' <summary>
    ''' Paste is enabled once Cut or Copy has put something on the clipboard.
    ''' </summary>
    Private Sub cut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cut.Click
        Text1.Cut()
        paste.Enabled = True
    End Sub
    Private Sub copy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles copy.Click
        Text1.Copy()
        paste.Enabled = True
    End Sub
    Private Sub paste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles paste.Click
        Text1.Paste()
    End Sub
    Private Sub SelectAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sall.Click
        Text1.SelectAll()
    End Sub
    Private Sub NewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem.Click
        Call iplnew()
    End Sub
    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        Call openfile()
    End Sub
    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
        SaveFile()
    End Sub
    Private Sub SaveAsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click
        Call saveas()
    End Sub
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub
    Private Sub HelpToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem1.Click
        about.ShowDialog()
    End Sub
    Private Sub HelpToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem2.Click
        haudio.Visible = True
        hweap.Visible = True
        hvehicles.Visible = True
        hcull.Visible = True
        hzone.Visible = True
        henex.Visible = True
        hgarage.Visible = True
        hjumps.Visible = True
    End Sub
    ''' <summary>
    ''' Clears everything without the unsaved-changes prompt. The empty text makes Text1_TextChanged
    ''' clear savechk and turn off the save items. The title set here therefore carries no asterisk,
    ''' unlike iplnew's.
    ''' </summary>
    Private Sub ResetToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetToolStripMenuItem.Click
        haudio.Visible = False
        hweap.Visible = False
        hvehicles.Visible = False
        hcull.Visible = False
        hzone.Visible = False
        henex.Visible = False
        hgarage.Visible = False
        hjumps.Visible = False
        Text1.Text = ""
        lblmsg.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        lblmsg.Text = "NO IPL FOUND"
        lblmsg.TextAlign = ContentAlignment.MiddleCenter
        Me.Text = "IPL Helper - New"
    End Sub
    Private Sub undo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles undo.Click
        Text1.Undo()
    End Sub
    Private Sub redo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles redo.Click
        Text1.Redo()
    End Sub
End Class
