''' <summary>
''' The list work that the Vehicles Placer, Cull Maker, Garage Maker and Audio Placer share. Each
''' keeps the lines of one IPL section in its lst and passes its own controls and header here.
''' </summary>
Module iplsection

    ''' <summary>
    ''' Button7's caption doubles as a mode flag. "Add Line" appends a new line, while "OK" puts
    ''' back a line taken out by Edit. The counters only grow.
    ''' </summary>
    Sub addline(ByVal result As TextBox, ByVal Button7 As Button, ByVal bedit As Button, ByVal lst As ListBox, ByVal lblmsg As Label, ByRef nmbr As Integer, ByRef nmbre As Integer)
        If result.Text = "" Then
            MsgBox("IPL line not found.", MsgBoxStyle.Information)
            Exit Sub
        End If

        If Button7.Text = "Add Line" Then
            nmbr = nmbr + 1
        ElseIf Button7.Text = "OK" Then
            nmbre = nmbre + 1
            Button7.Text = "Add Line"
        End If
        lblmsg.Text = nmbr.ToString & " IPL line(s) added" & Environment.NewLine & nmbre.ToString & " IPL line(s) edited"
        bedit.Enabled = True
        lst.Items.Add(result.Text)
    End Sub

    ''' <summary>
    ''' Takes the selected line out of the list until OK puts it back. The caller has already read
    ''' it into the input boxes.
    ''' </summary>
    Sub editline(ByVal lst As ListBox, ByVal bedit As Button, ByVal Button7 As Button)
        ' Nothing equals "" in Visual Basic string comparison, so this also catches no selection.
        If lst.SelectedItem = "" Then
            MsgBox("Please Select Line First.", MsgBoxStyle.MsgBoxHelp)
            Exit Sub
        End If
        bedit.Enabled = False
        Button7.Text = "OK"
        lst.Items.Remove(lst.SelectedItem)
    End Sub

    Sub deleteline(ByVal lst As ListBox)
        If lst.SelectedItem = "" Then
            MsgBox("Please Select Line First.", MsgBoxStyle.Information)
            Exit Sub
        End If

        If MessageBox.Show("Do You Want To Delete This Line?", "IPL HELPER", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            lst.Items.Remove(lst.SelectedItem)
        End If
    End Sub

    ''' <summary>
    ''' Puts the comma-separated values of line into the boxes in order. A box given as Nothing
    ''' passes over a fixed value, and the last box takes the rest of the line.
    ''' </summary>
    Sub splitline(ByVal line As String, ByVal ParamArray box() As TextBox)
        If line = "" Then Exit Sub
        Dim value() As String = Split(line, ",", box.Length)
        For i As Integer = 0 To UBound(value)
            If box(i) IsNot Nothing Then box(i).Text = value(i).Trim
        Next
    End Sub

    Sub numbersonly(ByVal box As TextBox, ByVal e As KeyPressEventArgs)
        ' Only letters are caught, so digits, '-' and '.' still get through.
        If Char.IsLetter(e.KeyChar) Then
            MsgBox("Enter numerical values only")
            box.Text = ""
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Collects every line between the first header line and the next "end" line, then cuts them
    ''' out of the main editor as one block from the line after that header.
    ''' </summary>
    Sub retrieve(ByVal header As String, ByVal lst As ListBox, ByVal bedit As Button, ByVal Retr As Button)
        Dim span As Integer = 0
        Dim found As Boolean = False
        Dim lines() As String = iplmain.Text1.Lines
        Dim had As Integer = lst.Items.Count

        For h = 0 To lines.Length - 1
            If lines(h) = header Then
                found = True
                iplmain.Text1.SelectionStart = iplmain.Text1.GetFirstCharIndexFromLine(h + 1)
            ElseIf lines(h) = "end" Then
                If found Then Exit For
            ElseIf found = True Then
                lst.Items.Add(lines(h))
                span = span + Len(lines(h)) + 1
            End If
        Next

        iplmain.Text1.SelectionLength = span
        iplmain.Text1.SelectedText = ""

        If span = 0 Then
            MsgBox("No Line Found.", MsgBoxStyle.Information)
        Else
            MsgBox(lst.Items.Count - had & " Line(s) found." & Environment.NewLine & "The line(s) deleted from IPL and when click on exit all line(s) will add/back automatically to their positions", MsgBoxStyle.Information)
            bedit.Enabled = True
            Retr.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Writes the list, and a line still pending in result, back after the first header line in the
    ''' main editor, where retrieve took the lines from.
    ''' </summary>
    Sub writeback(ByVal header As String, ByVal lst As ListBox, ByVal Button7 As Button, ByVal result As TextBox)
        Dim line As String = ""

        For h = 0 To lst.Items.Count - 1
            If h = lst.Items.Count - 1 Then
                line = line + lst.Items(h)
            Else
                line = line + lst.Items(h) & ControlChars.Lf
            End If
        Next

        If Button7.Text = "OK" Then
            line = line + ControlChars.Lf + result.Text
        End If

        iplmain.Text1.Text = New Regex("^" & header & "$", RegexOptions.Multiline).Replace(iplmain.Text1.Text, Function(m) header + ControlChars.Cr + line, 1)
    End Sub

End Module
