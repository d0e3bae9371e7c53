''' <summary>
''' Builds, lists and edits comma-separated lines of the form "code, x, y, z" and writes them into
''' the "pick" section of iplmain.Text1. Retr_Click cuts the lines of the first "pick" section out
''' of that text box into lst. Button1 composes a line in result from the id combo and the three
''' coordinate boxes, and Button7 appends result to lst. bedit_Click and lst_DoubleClick split a
''' listed line back into the controls, with weapn turning its code into a combo index. Button7's
''' caption doubles as the mode flag: "OK" means an edited line has left lst and lives only in
''' result. On closing, every listed line, plus any pending edit, goes back after the first "pick"
''' line.
''' </summary>
Public Class weapon
    ''' <summary>
    ''' Holds the first field of the line being parsed, up to and including its comma. The parsing
    ''' loops write it and weapn reads it.
    ''' </summary>
    Dim wep As String

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Count of lines appended through Button7 in "Add Line" mode, kept for the life of the form
    ''' and shown in lblmsg.
    ''' </summary>
    Dim nmbr As Integer
    ''' <summary>
    ''' Count of edited lines returned through Button7 in "OK" mode, shown next to nmbr in lblmsg.
    ''' </summary>
    Dim nmbre As Integer
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click

        ' Each combo index maps to a fixed code that opens the line, and weapn holds the reverse
        ' table, so the two must be changed together. For index 0 with x "1", y "2" and z "3",
        ' result becomes "26, 1, 2, 3". With no selection (index -1) no branch matches and result
        ' keeps its previous text. The coordinates are copied exactly as typed.
        If id.SelectedIndex = 0 Then
            result.Text = "26, " & xcord.Text & ", " & ycord.Text & ", " & zcord.Text

        ElseIf id.SelectedIndex = 1 Then
            result.Text = "45, " & xcord.Text & ", " & ycord.Text & ", " & zcord.Text

        ElseIf id.SelectedIndex = 2 Then
            result.Text = "10, " & xcord.Text & ", " & ycord.Text & ", " & zcord.Text

        ElseIf id.SelectedIndex = 3 Then
            result.Text = "51, " & xcord.Text & ", " & ycord.Text & ", " & zcord.Text

        ElseIf id.SelectedIndex = 4 Then
            result.Text = "37, " & xcord.Text & ", " & ycord.Text & ", " & zcord.Text

        ElseIf id.SelectedIndex = 5 Then
            result.Text = "41, " & xcord.Text & ", " & ycord.Text & ", " & zcord.Text

        ElseIf id.SelectedIndex = 6 Then
            result.Text = "14, " & xcord.Text & ", " & ycord.Text & ", " & zcord.Text

        ElseIf id.SelectedIndex = 7 Then
            result.Text = "28, " & xcord.Text & ", " & ycord.Text & ", " & zcord.Text

        ElseIf id.SelectedIndex = 8 Then
            result.Text = "20, " & xcord.Text & ", " & ycord.Text & ", " & zcord.Text

        ElseIf id.SelectedIndex = 9 Then
            result.Text = "48, " & xcord.Text & ", " & ycord.Text & ", " & zcord.Text

        ElseIf id.SelectedIndex = 10 Then
            result.Text = "50, " & xcord.Text & ", " & ycord.Text & ", " & zcord.Text

        ElseIf id.SelectedIndex = 11 Then
            result.Text = "30, " & xcord.Text & ", " & ycord.Text & ", " & zcord.Text

        ElseIf id.SelectedIndex = 12 Then
            result.Text = "36, " & xcord.Text & ", " & ycord.Text & ", " & zcord.Text

        ElseIf id.SelectedIndex = 13 Then
            result.Text = "16, " & xcord.Text & ", " & ycord.Text & ", " & zcord.Text

        ElseIf id.SelectedIndex = 14 Then
            result.Text = "47, " & xcord.Text & ", " & ycord.Text & ", " & zcord.Text

        ElseIf id.SelectedIndex = 15 Then
            result.Text = "53, " & xcord.Text & ", " & ycord.Text & ", " & zcord.Text

        ElseIf id.SelectedIndex = 16 Then
            result.Text = "54, " & xcord.Text & ", " & ycord.Text & ", " & zcord.Text

        ElseIf id.SelectedIndex = 17 Then
            result.Text = "13, " & xcord.Text & ", " & ycord.Text & ", " & zcord.Text

        ElseIf id.SelectedIndex = 18 Then
            result.Text = "27, " & xcord.Text & ", " & ycord.Text & ", " & zcord.Text

        ElseIf id.SelectedIndex = 19 Then
            result.Text = "24, " & xcord.Text & ", " & ycord.Text & ", " & zcord.Text

        ElseIf id.SelectedIndex = 20 Then
            result.Text = "31, " & xcord.Text & ", " & ycord.Text & ", " & zcord.Text

        ElseIf id.SelectedIndex = 21 Then
            result.Text = "15, " & xcord.Text & ", " & ycord.Text & ", " & zcord.Text

        ElseIf id.SelectedIndex = 22 Then
            result.Text = "25, " & xcord.Text & ", " & ycord.Text & ", " & zcord.Text

        ElseIf id.SelectedIndex = 23 Then
            result.Text = "39, " & xcord.Text & ", " & ycord.Text & ", " & zcord.Text

        ElseIf id.SelectedIndex = 24 Then
            result.Text = "52, " & xcord.Text & ", " & ycord.Text & ", " & zcord.Text

        ElseIf id.SelectedIndex = 25 Then
            result.Text = "55, " & xcord.Text & ", " & ycord.Text & ", " & zcord.Text

        ElseIf id.SelectedIndex = 26 Then
            result.Text = "18, " & xcord.Text & ", " & ycord.Text & ", " & zcord.Text

        ElseIf id.SelectedIndex = 27 Then
            result.Text = "12, " & xcord.Text & ", " & ycord.Text & ", " & zcord.Text

        ElseIf id.SelectedIndex = 28 Then
            result.Text = "32, " & xcord.Text & ", " & ycord.Text & ", " & zcord.Text

        ElseIf id.SelectedIndex = 29 Then
            result.Text = "38, " & xcord.Text & ", " & ycord.Text & ", " & zcord.Text

        ElseIf id.SelectedIndex = 30 Then
            result.Text = "46, " & xcord.Text & ", " & ycord.Text & ", " & zcord.Text

        ElseIf id.SelectedIndex = 31 Then
            result.Text = "17, " & xcord.Text & ", " & ycord.Text & ", " & zcord.Text

        ElseIf id.SelectedIndex = 32 Then
            result.Text = "21, " & xcord.Text & ", " & ycord.Text & ", " & zcord.Text

        ElseIf id.SelectedIndex = 33 Then
            result.Text = "11, " & xcord.Text & ", " & ycord.Text & ", " & zcord.Text

        ElseIf id.SelectedIndex = 34 Then
            result.Text = "19, " & xcord.Text & ", " & ycord.Text & ", " & zcord.Text

        ElseIf id.SelectedIndex = 35 Then
            result.Text = "29, " & xcord.Text & ", " & ycord.Text & ", " & zcord.Text

        ElseIf id.SelectedIndex = 36 Then
            result.Text = "22, " & xcord.Text & ", " & ycord.Text & ", " & zcord.Text

        ElseIf id.SelectedIndex = 37 Then
            result.Text = "49, " & xcord.Text & ", " & ycord.Text & ", " & zcord.Text

        ElseIf id.SelectedIndex = 38 Then
            result.Text = "43, " & xcord.Text & ", " & ycord.Text & ", " & zcord.Text

        ElseIf id.SelectedIndex = 39 Then
            result.Text = "23, " & xcord.Text & ", " & ycord.Text & ", " & zcord.Text

        ElseIf id.SelectedIndex = 40 Then
            result.Text = "35, " & xcord.Text & ", " & ycord.Text & ", " & zcord.Text

        ElseIf id.SelectedIndex = 41 Then
            result.Text = "34, " & xcord.Text & ", " & ycord.Text & ", " & zcord.Text

        ElseIf id.SelectedIndex = 42 Then
            result.Text = "33, " & xcord.Text & ", " & ycord.Text & ", " & zcord.Text

        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button2.Click

        ' Closing raises weapon_FormClosing, which writes the list back into iplmain.Text1.
        Me.Close()
    End Sub

    Private Sub xcord_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles xcord.KeyPress

        ' Only letter keys are rejected. Digits, '-', '.', spaces and other symbols pass through,
        ' and a rejected letter also empties the whole box, not just the key.
        If Char.IsLetter(e.KeyChar) Then
            MsgBox("Enter numerical values only")
            xcord.Text = ""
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

    Private Sub zcord_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles zcord.KeyPress
        If Char.IsLetter(e.KeyChar) Then
            MsgBox("Enter numerical values only")
            zcord.Text = ""
            e.Handled = True
        End If
    End Sub

    Private Sub Button7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' An empty result means no line has been built or loaded yet, so nothing is added.
        If result.Text = "" Then
            MsgBox("IPL line not found.", MsgBoxStyle.Information)
        Else

            ' The caption selects the mode. In "Add Line" a new line is appended. In "OK", set by
            ' bedit_Click after it took the line out of lst, the edited line is appended at the
            ' end of the list rather than at its former position, and the caption returns to "Add
            ' Line".
            If Button7.Text = "Add Line" Then
                nmbr = nmbr + 1
                lblmsg.Text = nmbr.ToString & " IPL line(s) added" & System.Environment.NewLine & nmbre.ToString & " IPL line(s) edited"
                ' Re-enables Edit, which bedit_Click disabled and which stays off until the first
                ' line is added or retrieved.
                bedit.Enabled = True

                lst.Items.Add(result.Text)

            ElseIf Button7.Text = "OK" Then
                nmbre = nmbre + 1
                lblmsg.Text = nmbr.ToString & " IPL line(s) added" & System.Environment.NewLine & nmbre.ToString & " IPL line(s) edited"
                bedit.Enabled = True
                lst.Items.Add(result.Text)
                ' Leaving "OK" mode lets lst_DoubleClick load lines into result again.
                Button7.Text = "Add Line"


            End If
        End If
    End Sub

    Private Sub weapon_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Dim Txt As String = ""
        Dim TxtAdd As String = ""

        ' Joins the items with Chr(10) and puts no separator after the last one. Items "a" and "b"
        ' give "a" & Chr(10) & "b", and an empty list gives "".
        For i As Integer = 0 To lst.Items.Count - 1
            If i = lst.Items.Count - 1 Then
                TxtAdd = TxtAdd + lst.Items(i)
            Else
                TxtAdd = TxtAdd + lst.Items(i) & Chr(10)
            End If
        Next

        ' A line still pending from Edit exists only in result, so it is appended here rather than
        ' lost.
        If Button7.Text = "OK" Then
            TxtAdd += Chr(10) & result.Text
        End If

        ' The header and the joined lines form one replacement string for the header line. With
        ' items "a" and "b", Txt is "pick" & Chr(13) & "a" & Chr(10) & "b". With an empty list it
        ' is "pick" followed by Chr(13) alone.
        Txt = "pick" & Chr(13) & TxtAdd
        ' Only the first "pick" header line gets the lines, where Retrieve took them from.
        iplmain.Text1.Text = New Regex("^pick$", RegexOptions.Multiline).Replace(iplmain.Text1.Text, Function(m) Txt, 1)
    End Sub


    Private Sub weapon_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Retrieval is offered only while iplmain.MenuItem7 is enabled. Otherwise Retr keeps the
        ' state the designer gave it.
        If iplmain.MenuItem7.Enabled = True Then
            Retr.Enabled = True
        End If
    End Sub
    Private Sub Retr_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Retr.Click
        Dim span As Integer = 0
        Dim line As String
        Dim found As Boolean
        ' Holds the count from before the scan, so the message reports only the lines taken in
        ' this call.
        Dim had As Integer = lst.Items.Count
        found = False

        For i As Integer = 0 To iplmain.Text1.Lines.Length - 1
            line = iplmain.Text1.Lines(i)
            If line = "pick" Then
                found = True
                ' The cut begins at the first character of the line after the header, so the
                ' "pick" line itself stays in the text.
                iplmain.Text1.SelectionStart = iplmain.Text1.GetFirstCharIndexFromLine(i + 1)
            ElseIf line = "end" Then
                ' Only the first "pick" section is taken, so the cut below stays inside it.
                If found Then Exit For
            Else
                If found Then
                    lst.Items.Add(line)
                    ' Adds each taken line's length plus one separator character. For two
                    ' 11-character lines, span is 24.
                    span = span + Len(line) + 1
                End If
            End If
        Next


        ' Deleting span characters from the header's next line removes the taken lines and keeps
        ' the "pick" and "end" lines, which FormClosing relies on. If no header was found, span is
        ' 0 and nothing is deleted.
        iplmain.Text1.SelectionLength = span
        iplmain.Text1.SelectedText = ""
        ' A section holding only empty lines still gives a nonzero span, because each line adds at
        ' least 1.
        If span = 0 Then
            MsgBox("No Line Found.", MsgBoxStyle.Information)
        Else
            MsgBox(lst.Items.Count - had & " Line(s) found." & Environment.NewLine & _
            "The line(s) deleted from IPL and when click on exit all line(s) will add/back automatically to their positions.", MsgBoxStyle.Information)

            bedit.Enabled = True
            ' Retrieval is switched off after it succeeds, since the section in Text1 is now
            ' empty.
            Retr.Enabled = False
        End If
    End Sub


    Private Sub bedit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bedit.Click

        Try
            Dim commas As Integer
            Dim fldStart As Integer
            Dim fldLen As Integer
            Dim ctr As Integer
            Dim tmp As String

            ' With nothing selected, SelectedItem is Nothing, and in VB Nothing compares equal to
            ' "", so this branch covers it too.
            If lst.SelectedItem = "" Then
                MsgBox("Please Select Line First.", MsgBoxStyle.MsgBoxHelp)

            Else

                ' result takes the whole line first, and the loop below reads its fields back out
                ' of result.
                result.Text = lst.SelectedItem
                Dim vLen As Integer = Len(result.Text)

                ' Splits the line on commas. commas counts the commas seen so far. For "26, 1, 2, 3"
                ' (11 chars, commas at 4, 7 and 10), wep is "26,", x is "1", y is "2", and the
                ' third comma makes z the remaining 11 - 10 = 1 char, "3".
                For ctr = 1 To vLen
                    tmp = Mid(result.Text, ctr, 1)
                    If tmp = "," Then
                        If commas = 0 Then
                            wep = Mid(result.Text, 1, ctr)
                            weapn()
                            fldStart = ctr + 1
                            commas = commas + 1
                        ElseIf commas = 1 Then
                            fldLen = ctr - fldStart
                            xcord.Text = Mid(result.Text, fldStart, fldLen)
                            xcord.Text = xcord.Text.Trim()
                            fldStart = ctr + 1
                            commas = commas + 1
                        ElseIf commas = 2 Then
                            fldLen = ctr - fldStart
                            ycord.Text = Mid(result.Text, fldStart, fldLen)
                            ycord.Text = ycord.Text.Trim()
                            fldStart = ctr + 1
                            commas = commas + 1

                        End If

                        ' This is not an ElseIf: the third comma both finishes y and starts z. z
                        ' takes everything after the third comma, including any further commas,
                        ' since commas is then 4 and no branch matches again. A line with fewer than
                        ' three commas leaves the missing fields at their previous values.
                        If commas = 3 Then

                            fldLen = vLen - ctr
                            zcord.Text = Mid(result.Text, fldStart, fldLen)
                            zcord.Text = zcord.Text.Trim()
                            fldStart = ctr + 1
                            commas = commas + 1

                        End If

                    End If

                Next

                ' Edit stays disabled until Button7 in "OK" mode puts the line back. Removing it
                ' now means the edited text exists only in result until then.
                bedit.Enabled = False
                Button7.Text = "OK"
                lst.Items.Remove(lst.SelectedItem)
            End If
        Catch
            ' Catches any failure, including the numeric conversion in weapn. result may already
            ' hold the selected line, but the line stays in lst and the mode is not switched to
            ' "OK".
            MsgBox("IPL Contains some other characters like '#' or any.Please remove it then use.")
        End Try

    End Sub

    Private Sub bdel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bdel.Click
        If lst.SelectedItem = "" Then
            MsgBox("Please Select Line First.", MsgBoxStyle.Information)
        Else


            Dim answer As DialogResult
            ' Asks for confirmation. Only Yes removes the item, and No leaves the list unchanged.
            answer = MessageBox.Show("Do You Want To Delete This Line?", "IPL HELPER", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

            Select Case answer
                Case Windows.Forms.DialogResult.Yes
                    lst.Items.Remove(lst.SelectedItem)
                Case Windows.Forms.DialogResult.No

            End Select
        End If
    End Sub
    ''' <summary>
    ''' Reverses Button1's table, turning the code in wep into the combo index that produced it. For
    ''' wep "26," the index becomes 0.
    ''' </summary>
    Public Sub weapn()

        ' Each comparison converts wep to a number. If the conversion fails the exception goes to
        ' the caller, and bedit_Click or lst_DoubleClick reports it through its Catch. When no code
        ' matches, the combo selection is left unchanged.
        If wep = 26 Then
            id.SelectedIndex = 0
        ElseIf wep = 45 Then
            id.SelectedIndex = 1
        ElseIf wep = 10 Then
            id.SelectedIndex = 2

        ElseIf wep = 51 Then
            id.SelectedIndex = 3
        ElseIf wep = 37 Then
            id.SelectedIndex = 4
        ElseIf wep = 41 Then
            id.SelectedIndex = 5
        ElseIf wep = 14 Then
            id.SelectedIndex = 6
        ElseIf wep = 28 Then
            id.SelectedIndex = 7
        ElseIf wep = 20 Then
            id.SelectedIndex = 8
        ElseIf wep = 48 Then
            id.SelectedIndex = 9
        ElseIf wep = 50 Then
            id.SelectedIndex = 10
        ElseIf wep = 30 Then
            id.SelectedIndex = 11
        ElseIf wep = 36 Then
            id.SelectedIndex = 12
        ElseIf wep = 16 Then
            id.SelectedIndex = 13
        ElseIf wep = 47 Then
            id.SelectedIndex = 14
        ElseIf wep = 53 Then
            id.SelectedIndex = 15
        ElseIf wep = 54 Then
            id.SelectedIndex = 16
        ElseIf wep = 13 Then
            id.SelectedIndex = 17
        ElseIf wep = 27 Then
            id.SelectedIndex = 18
        ElseIf wep = 24 Then
            id.SelectedIndex = 19
        ElseIf wep = 31 Then
            id.SelectedIndex = 20
        ElseIf wep = 15 Then
            id.SelectedIndex = 21
        ElseIf wep = 25 Then
            id.SelectedIndex = 22
        ElseIf wep = 39 Then
            id.SelectedIndex = 23
        ElseIf wep = 52 Then
            id.SelectedIndex = 24
        ElseIf wep = 55 Then
            id.SelectedIndex = 25
        ElseIf wep = 18 Then
            id.SelectedIndex = 26
        ElseIf wep = 12 Then
            id.SelectedIndex = 27
        ElseIf wep = 32 Then
            id.SelectedIndex = 28
        ElseIf wep = 38 Then
            id.SelectedIndex = 29
        ElseIf wep = 46 Then
            id.SelectedIndex = 30
        ElseIf wep = 17 Then
            id.SelectedIndex = 31
        ElseIf wep = 21 Then
            id.SelectedIndex = 32
        ElseIf wep = 11 Then
            id.SelectedIndex = 33
        ElseIf wep = 19 Then
            id.SelectedIndex = 34
        ElseIf wep = 29 Then
            id.SelectedIndex = 35
        ElseIf wep = 22 Then
            id.SelectedIndex = 36
        ElseIf wep = 49 Then
            id.SelectedIndex = 37
        ElseIf wep = 43 Then
            id.SelectedIndex = 38
        ElseIf wep = 23 Then
            id.SelectedIndex = 39
        ElseIf wep = 35 Then
            id.SelectedIndex = 40
        ElseIf wep = 34 Then
            id.SelectedIndex = 41
        ElseIf wep = 33 Then
            id.SelectedIndex = 42

        End If
    End Sub


    ''' <summary>
    ''' Loads the selected line into result and the input controls for viewing or reuse, using the
    ''' same comma split as bedit_Click. Unlike bedit_Click, it leaves the line in lst and does not
    ''' switch Button7 to "OK".
    ''' </summary>
    Private Sub lst_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lst.DoubleClick
        Dim commas As Integer
        Dim fldStart As Integer
        Dim fldLen As Integer
        Dim ctr As Integer
        Dim tmp As String

        ' A line taken out by Edit lives only in result until OK, so it is not overwritten.
        If Button7.Text = "OK" Then Exit Sub
        Try
            ' With nothing selected, result receives the empty text and the loop below does not
            ' run.
            result.Text = lst.SelectedItem
            Dim vLen As Integer = Len(result.Text)

            For ctr = 1 To vLen
                tmp = Mid(result.Text, ctr, 1)
                If tmp = "," Then
                    If commas = 0 Then
                        wep = Mid(result.Text, 1, ctr)
                        weapn()
                        fldStart = ctr + 1
                        commas = commas + 1
                    ElseIf commas = 1 Then
                        fldLen = ctr - fldStart
                        xcord.Text = Mid(result.Text, fldStart, fldLen)
                        xcord.Text = xcord.Text.Trim()
                        fldStart = ctr + 1
                        commas = commas + 1
                    ElseIf commas = 2 Then
                        fldLen = ctr - fldStart
                        ycord.Text = Mid(result.Text, fldStart, fldLen)
                        ycord.Text = ycord.Text.Trim()
                        fldStart = ctr + 1
                        commas = commas + 1

                    End If

                    ' As in bedit_Click, this check is not an ElseIf: the third comma finishes y
                    ' and then hands the rest of the line to z.
                    If commas = 3 Then

                        fldLen = vLen - ctr
                        zcord.Text = Mid(result.Text, fldStart, fldLen)
                        zcord.Text = zcord.Text.Trim()
                        fldStart = ctr + 1
                        commas = commas + 1

                    End If

                End If

            Next
        Catch
            ' Any exception ends the parse partway. Fields already set keep their new values, and
            ' the rest keep their old ones.
            MsgBox("IPL Contains some other characters like '#' or any.Please remove it then use.")
        End Try
    End Sub

    Private Sub lst_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lst.SelectedIndexChanged
        ' Delete is enabled only while a line is selected. When the selection is cleared,
        ' SelectedItem is Nothing, which equals "" here.
        If lst.SelectedItem = "" Then
            bdel.Enabled = False
        Else
            bdel.Enabled = True
        End If

    End Sub
End Class
