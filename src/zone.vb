''' <summary>
''' Edits the comma-separated lines of one "zone" section of the main editor's text (iplmain.Text1)
''' through a list box and a set of field boxes. Retr_Click cuts the lines between the first "zone"
''' line and its "end" line into lst. bedit_Click or a double click splits a chosen line back into
''' the boxes, Button1_Click joins the boxes into result, and Button7_Click appends result to lst.
''' Button7's caption doubles as the mode flag: "OK" means a line was taken out for editing and
''' exists only in result. On closing, every line in lst is written back under the first "zone"
''' line, plus result while still in "OK" mode.
''' </summary>
Public Class zone
    ''' <summary>
    ''' nmbr counts lines added in "Add Line" mode and nmbre counts lines put back in "OK" mode.
    ''' Both only grow and only feed lblmsg, so deleting through bdel does not lower them.
    ''' </summary>
    Dim nmbr, nmbre As Integer

    Private Sub ycord1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ycord1.TextChanged

    End Sub


    Private Sub xcord1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xcord1.TextChanged

    End Sub

    Private Sub xcord_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xcord.TextChanged

    End Sub

    Private Sub zcord_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles zcord.TextChanged

    End Sub

    Private Sub cusname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cusname.TextChanged

    End Sub

    ''' <summary>
    ''' Fields 2 and 9 are the fixed 0 and 1 that bedit_Click and lst_DoubleClick skip, so a line
    ''' built here parses back into the same boxes. Nothing is checked, so an empty box gives an
    ''' empty field between two commas.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'ENOS_BMX, 0, 1646, -2852, 57, 1643, -2850, 61, 1, Bmfit
        result.Text = cusname.Text & ", " & "0, " & xcord1.Text & ", " & ycord1.Text & ", " & zcord1.Text & ", " & xcord.Text & ", " & ycord.Text & ", " & zcord.Text & ", " & "1, " & gxtname.Text
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Closing runs zone_FormClosing, which is what writes lst back into the main editor.
        Me.Close()
    End Sub

    Private Sub zcord_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles zcord.KeyPress
        ' Only letters are rejected; digits, the minus sign and punctuation still get through. A
        ' letter clears the whole box, not just that keystroke, and e.Handled keeps the letter
        ' itself from being inserted.
        If Char.IsLetter(e.KeyChar) Then
            MsgBox("Enter numerical values only")
            zcord.Text = ""
            e.Handled = True
        End If
    End Sub

    Private Sub zcord1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles zcord1.KeyPress
        ' Same letter rule as zcord_KeyPress, applied to this box.
        If Char.IsLetter(e.KeyChar) Then
            MsgBox("Enter numerical values only")
            zcord1.Text = ""
            e.Handled = True
        End If
    End Sub

    Private Sub xcord_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles xcord.KeyPress
        If Char.IsLetter(e.KeyChar) Then
            MsgBox("Enter numerical values only")
            xcord.Text = ""
            e.Handled = True
        End If
    End Sub

    Private Sub xcord1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles xcord1.KeyPress
        If Char.IsLetter(e.KeyChar) Then
            MsgBox("Enter numerical values only")
            xcord1.Text = ""
            e.Handled = True
        End If
    End Sub

    Private Sub ycord_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ycord.KeyPress
        If Char.IsLetter(e.KeyChar) Then
            MsgBox("Enter numerical values only")
            ycord.Text = ""
            e.Handled = True
        End If
    End Sub

    Private Sub ycord1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ycord1.KeyPress
        If Char.IsLetter(e.KeyChar) Then
            MsgBox("Enter numerical values only")
            ycord1.Text = ""
            e.Handled = True
        End If
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' With result empty there is nothing to add, and the caption, and so the mode, stays as it
        ' is.
        If result.Text = "" Then
            MsgBox("IPL line not found.", MsgBoxStyle.Information)
            Exit Sub
        End If

        ' Both branches append result at the end of lst, so an edited line moves to the end of the
        ' list instead of going back to its old position.
        If Button7.Text = "Add Line" Then
            nmbr = nmbr + 1
            lblmsg.Text = nmbr.ToString & " IPL line(s) added" & Environment.NewLine & nmbre.ToString & " IPL line(s) edited"
            bedit.Enabled = True
            lst.Items.Add(result.Text)

        ElseIf Button7.Text = "OK" Then
            nmbre = nmbre + 1
            lblmsg.Text = nmbr.ToString & " IPL line(s) added" & Environment.NewLine & nmbre.ToString & " IPL line(s) edited"
            bedit.Enabled = True
            lst.Items.Add(result.Text)

            ' After this the line is in lst, so FormClosing no longer appends result on its own.
            Button7.Text = "Add Line"
        End If
    End Sub

    ''' <summary>
    ''' Runs on every close, whether from Button2 or the window's close box, and rewrites the editor
    ''' text even when nothing was changed.
    ''' </summary>
    Private Sub zone_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Dim fillvalue As String = ""

        Dim line As String = ""

        ' Joins the items with Lf and puts none after the last one. For example, items "A" and "B"
        ' give "A", Lf, "B".
        For h = 0 To lst.Items.Count - 1
            If h = lst.Items.Count - 1 Then
                line = line + lst.Items(h)
            Else
                line = line + lst.Items(h) & ControlChars.Lf
            End If
        Next

        ' In "OK" mode bedit_Click has already removed the edited line from lst, so it is appended
        ' here to keep it from being lost on close.
        If Button7.Text = "OK" Then
            line = line + ControlChars.Lf + result.Text
        End If

        ' With the example above, fillvalue is "zone", Cr, "A", Lf, "B". With lst empty and no
        ' edit pending, only "zone" and Cr remain, so the header goes back with no lines under it.
        fillvalue = "zone" + ControlChars.Cr + line

        ' Only the first "zone" header line gets the collected lines, where Retrieve took them from.
        iplmain.Text1.Text = New Regex("^zone$", RegexOptions.Multiline).Replace(iplmain.Text1.Text, Function(m) fillvalue, 1)

    End Sub

    Private Sub zone_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This handler only ever turns Retr on. Otherwise Retr keeps whatever state the form
        ' starts with.
        If iplmain.MenuItem7.Enabled = True Then
            Retr.Enabled = True
        End If
    End Sub

    Private Sub bdel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bdel.Click
        ' A blank selection stops here, before the Yes/No box is shown.
        If lst.SelectedItem = "" Then
            MsgBox("Please Select Line First.", MsgBoxStyle.Information)
            Exit Sub
        End If

        Dim answer As DialogResult
        answer = MessageBox.Show("Do You Want To Delete This Line?", "IPL HELPER", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        Select Case answer
            Case System.Windows.Forms.DialogResult.Yes

                ' Once removed, the line is left out of what FormClosing writes back. The counters
                ' in lblmsg stay as they are.
                lst.Items.Remove(lst.SelectedItem)
            Case System.Windows.Forms.DialogResult.No
        End Select
    End Sub

    ''' <summary>
    ''' Collects every line between the first "zone" line and the next "end" line, then cuts them
    ''' out of the main editor.
    ''' </summary>
    Private Sub Retr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Retr.Click
        Dim span As Integer = 0
        Dim found As Boolean = False
        Dim line_text As String
        ' had is the count before this run, so the message below reports only the lines this call
        ' added, not those already in lst.
        Dim had As Integer = lst.Items.Count

        ' Every editor line is scanned, but only lines after a "zone" header and before the next
        ' "end" are collected. If the text has no "zone" line, nothing is collected.
        For h = 0 To iplmain.Text1.Lines.Length - 1

            line_text = iplmain.Text1.Lines(h)

            ' The match is exact, so a header with extra spaces or other letter case is not
            ' recognised.
            If line_text = "zone" Then

                found = True

                ' Removal starts at the line after the "zone" header.
                iplmain.Text1.SelectionStart = iplmain.Text1.GetFirstCharIndexFromLine(h + 1)

            ElseIf line_text = "end" Then

                ' The first section's "end" stops the search, so later sections stay as they are.
                If found Then Exit For

            ElseIf found = True Then

                ' Collected lines are appended after anything already in lst.
                lst.Items.Add(line_text)
                ' Adds one for the line separator. For example, lines of 10 and 12 characters give
                ' span = 24, which is the span cut below.
                span = span + Len(line_text) + 1

            End If
        Next

        ' The collected lines sit directly after the header, so they go as one block of span
        ' characters.
        iplmain.Text1.SelectionLength = span
        ' Replacing the selection with "" deletes the block. With span = 0 the selection is empty
        ' and the text stays unchanged.
        iplmain.Text1.SelectedText = ""

        ' span is zero both when no "zone" header exists and when the header is directly followed
        ' by "end".
        If span = 0 Then

            MsgBox("No Line Found.", MsgBoxStyle.Information)

        Else


            MsgBox(lst.Items.Count - had & " Line(s) found." & Environment.NewLine & "The line(s) deleted from IPL and when click on exit all line(s) will add/back automatically to their positions", MsgBoxStyle.Information)
            bedit.Enabled = True
            ' Disabling Retr stops the same section from being retrieved a second time.
            Retr.Enabled = False
        End If
    End Sub

    Private Sub bedit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bedit.Click
        ' The whole parse sits inside Try, so any exception jumps to the generic message and
        ' leaves the boxes partly filled.
        Try
            If lst.SelectedItem = "" Then 'if seleted line is blank then exit sub
                MsgBox("Please Select Line First.", MsgBoxStyle.MsgBoxHelp)
                Exit Sub
            End If

            ' result keeps the original line while the boxes get its fields. Button1 must be
            ' clicked to rebuild result from edited boxes before pressing OK.
            result.Text = lst.SelectedItem
            Dim vLen As Integer
            Dim i, commas, fldStart As Integer
            Dim char_ As String
            ' A line with fewer than nine commas fills only the leading fields, and the remaining
            ' boxes keep whatever they held before.
            vLen = Len(result.Text)
            commas = 0
            ' commas counts the commas seen so far. Fields 1 (the fixed 0) and 8 (the fixed 1) are
            ' skipped. For example, "ENOS_BMX, 0, 1646, -2852, 57, 1643, -2850, 61, 1, Bmfit"
            ' gives xcord1 = 1646 and gxtname = Bmfit.
            For i = 1 To vLen
                ' Mid is 1-based. Each field runs from fldStart up to the character before the
                ' current comma, which is i - fldStart characters.
                char_ = Mid(result.Text, i, 1)
                If char_ = "," Then
                    If commas = 0 Then
                        ' The first field is everything before the first comma, trimmed.
                        cusname.Text = Mid(result.Text, 1, i - 1)
                        cusname.Text = cusname.Text.Trim
                        fldStart = i + 1
                        commas = commas + 1
                    ElseIf commas = 1 Then

                        ' Field 2 is skipped; only its start position is moved on.
                        fldStart = i + 1
                        commas = commas + 1
                    ElseIf commas = 2 Then
                        Dim fldLen As Integer
                        ' Using the example line, the third comma is at i = 18 with fldStart = 13,
                        ' so fldLen = 5 and Mid gives " 1646", which is trimmed to "1646".
                        fldLen = i - fldStart
                        xcord1.Text = Mid(result.Text, fldStart, fldLen)
                        xcord1.Text = xcord1.Text.Trim
                        fldStart = i + 1
                        commas = commas + 1
                    ElseIf commas = 3 Then
                        Dim fldLen As Integer
                        fldLen = i - fldStart
                        ycord1.Text = Mid(result.Text, fldStart, fldLen)
                        ycord1.Text = ycord1.Text.Trim
                        fldStart = i + 1
                        commas = commas + 1
                    ElseIf commas = 4 Then
                        Dim fldLen As Integer
                        fldLen = i - fldStart
                        zcord1.Text = Mid(result.Text, fldStart, fldLen)
                        zcord1.Text = zcord1.Text.Trim
                        fldStart = i + 1
                        commas = commas + 1
                    ElseIf commas = 5 Then
                        Dim fldLen As Integer
                        fldLen = i - fldStart
                        xcord.Text = Mid(result.Text, fldStart, fldLen)
                        xcord.Text = xcord.Text.Trim
                        fldStart = i + 1
                        commas = commas + 1
                    ElseIf commas = 6 Then
                        Dim fldLen As Integer
                        fldLen = i - fldStart
                        ycord.Text = Mid(result.Text, fldStart, fldLen)
                        ycord.Text = ycord.Text.Trim
                        fldStart = i + 1
                        commas = commas + 1
                    ElseIf commas = 7 Then
                        Dim fldLen As Integer
                        fldLen = i - fldStart
                        zcord.Text = Mid(result.Text, fldStart, fldLen)
                        zcord.Text = zcord.Text.Trim
                        fldStart = i + 1
                        commas = commas + 1
                    ElseIf commas = 8 Then

                        ' commas reaches 9 on this same comma, so the label block below runs in
                        ' the same loop pass.
                        fldStart = i + 1
                        commas = commas + 1
                    End If

                    ' Runs right after the ninth comma and takes the rest of the line as the
                    ' label. commas then becomes 10, so any later comma stays inside the label.
                    If commas = 9 Then
                        Dim fldLen As Integer
                        ' For example, with vLen = 20 and the ninth comma at i = 14, this takes 6
                        ' characters starting at i + 1. That covers the space, which Trim then
                        ' drops.
                        fldLen = vLen - i
                        gxtname.Text = Mid(result.Text, fldStart, fldLen)
                        gxtname.Text = gxtname.Text.Trim
                        fldStart = i + 1
                        commas = commas + 1
                    End If
                End If
            Next
            ' Edit stays disabled until Button7 puts the line back, so only one line is out for
            ' editing at a time.
            bedit.Enabled = False
            Button7.Text = "OK"
            ' Removal comes last, so an exception during the parse leaves the line in lst.
            lst.Items.Remove(lst.SelectedItem)
        Catch
            MsgBox("IPL Contains some other characters like '#' or any.Please remove it then use.")
        End Try
    End Sub

    Private Sub lst_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lst.DoubleClick
        ' A line taken out by Edit lives only in result until OK, so it is not overwritten.
        If Button7.Text = "OK" Then Exit Sub

        ' Unlike bedit_Click, this only loads the fields. The line stays in lst and the mode stays
        ' "Add Line", so pressing Button7 afterwards adds a second copy. With nothing selected,
        ' result becomes empty and no box changes.
        result.Text = lst.SelectedItem
        Dim vLen As Integer
        Dim i, commas, fldStart As Integer
        Dim char_ As String
        vLen = Len(result.Text)
        commas = 0
        ' Same field walk as bedit_Click, but with no Try around it in this handler.
        For i = 1 To vLen
            char_ = Mid(result.Text, i, 1)
            If char_ = "," Then
                If commas = 0 Then
                    cusname.Text = Mid(result.Text, 1, i - 1)
                    cusname.Text = cusname.Text.Trim
                    fldStart = i + 1
                    commas = commas + 1
                ElseIf commas = 1 Then

                    fldStart = i + 1
                    commas = commas + 1
                ElseIf commas = 2 Then
                    Dim fldLen As Integer
                    fldLen = i - fldStart
                    xcord1.Text = Mid(result.Text, fldStart, fldLen)
                    xcord1.Text = xcord1.Text.Trim
                    fldStart = i + 1
                    commas = commas + 1
                ElseIf commas = 3 Then
                    Dim fldLen As Integer
                    fldLen = i - fldStart
                    ycord1.Text = Mid(result.Text, fldStart, fldLen)
                    ycord1.Text = ycord1.Text.Trim
                    fldStart = i + 1
                    commas = commas + 1
                ElseIf commas = 4 Then
                    Dim fldLen As Integer
                    fldLen = i - fldStart
                    zcord1.Text = Mid(result.Text, fldStart, fldLen)
                    zcord1.Text = zcord1.Text.Trim
                    fldStart = i + 1
                    commas = commas + 1
                ElseIf commas = 5 Then
                    Dim fldLen As Integer
                    fldLen = i - fldStart
                    xcord.Text = Mid(result.Text, fldStart, fldLen)
                    xcord.Text = xcord.Text.Trim
                    fldStart = i + 1
                    commas = commas + 1
                ElseIf commas = 6 Then
                    Dim fldLen As Integer
                    fldLen = i - fldStart
                    ycord.Text = Mid(result.Text, fldStart, fldLen)
                    ycord.Text = ycord.Text.Trim
                    fldStart = i + 1
                    commas = commas + 1
                ElseIf commas = 7 Then
                    Dim fldLen As Integer
                    fldLen = i - fldStart
                    zcord.Text = Mid(result.Text, fldStart, fldLen)
                    zcord.Text = zcord.Text.Trim
                    fldStart = i + 1
                    commas = commas + 1
                ElseIf commas = 8 Then

                    fldStart = i + 1
                    commas = commas + 1
                End If

                If commas = 9 Then
                    Dim fldLen As Integer
                    fldLen = vLen - i
                    gxtname.Text = Mid(result.Text, fldStart, fldLen)
                    gxtname.Text = gxtname.Text.Trim
                    fldStart = i + 1
                    commas = commas + 1
                End If
            End If
        Next


    End Sub

    Private Sub lst_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lst.SelectedIndexChanged
        ' Delete is enabled only while a non-blank line is selected, matching the check in
        ' bdel_Click.
        If lst.SelectedItem = "" Then
            bdel.Enabled = False
        Else
            bdel.Enabled = True
        End If
    End Sub

End Class
