''' <summary>
''' Edits the comma-separated lines of the first "enex" section in iplmain.Text1 through a set of
''' input fields. Retr_Click cuts the section's lines out of Text1 into lst. Edit or a double-click
''' splits a selected line into the fields, sending the rotation and sky numbers through rotex and
''' skycode to rotationex and selectsky. Button1_Click joins the fields back into result,
''' Button7_Click appends result to lst, and closing writes lst back under the header. Button7.Text
''' is shared state: "OK" marks a line taken out by Edit and not yet re-added, and closing,
''' double-click and Button7 each branch on it.
''' </summary>
Public Class enex
    ''' <summary>
    ''' skycode and rotex receive field text through implicit conversion to Integer, for use by
    ''' selectsky and rotationex.
    ''' </summary>
    Dim skycode As Integer
    Dim rotex As Integer
    ''' <summary>
    ''' Counts lines appended while Button7 reads "Add Line". It starts at zero with each form
    ''' instance and is never reset, so lblmsg shows a running total for the session.
    ''' </summary>
    Dim nmbr As Integer
    ''' <summary>
    ''' Counts edits completed, meaning lines re-added while Button7 reads "OK". It is shown beside
    ''' nmbr in the same label.
    ''' </summary>
    Dim nmbre As Integer
    ''' <summary>
    ''' Close runs enex_FormClosing, so Exit also writes the list back into Text1; there is no path
    ''' that closes without saving.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Runs on every close, whether from Exit, Esc (Button2 is the CancelButton) or the close box,
    ''' and writes lst back into Text1 after the first "enex" header. No separator follows the last
    ''' entry: the header's own line break, left in place by Retr_Click, separates it from "end".
    ''' </summary>
    Private Sub enex_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' fillvalue is returned from a MatchEvaluator below, so "$" sequences inside list lines
        ' are inserted literally and never read as substitution patterns. If Text1 has no "enex"
        ' line, Replace changes nothing and the list is dropped.
        Dim fillvalue As String = ""
        Dim line As String, h As Integer
        line = ""

        ' Joins the entries with line feeds only. Example: items "a" and "b" give "a", a line
        ' feed, then "b".
        For h = 0 To lst.Items.Count - 1
            If h = lst.Items.Count - 1 Then
                line = line + lst.Items.Item(h)
            Else
                line = line + lst.Items.Item(h) & Chr(10)
            End If
        Next
        ' An "OK" caption means Edit took a line out of lst and Button7 has not re-added it, so
        ' result's text is written as well and not lost. With an empty list the text becomes
        ' "enex", a carriage return, a line feed, then result.
        If Button7.Text = "OK" Then
            line = line + Chr(10) + result.Text
        End If
        ' A carriage return, not Chr(10), goes between the header and the first line. With an
        ' empty list, fillvalue is just "enex" followed by that carriage return.
        fillvalue = "enex" + Chr(13) + line
        ' Only the first "enex" header line gets the list, where Retr_Click took it from.
        iplmain.Text1.Text = New Regex("^enex$", RegexOptions.Multiline).Replace(iplmain.Text1.Text, Function(m) fillvalue, 1)

    End Sub

    ''' <summary>
    ''' Retr is switched on only when iplmain's MenuItem7 is enabled; otherwise this handler leaves
    ''' it as it was. All five rotation displays start hidden until rexit or rotationex picks one.
    ''' </summary>
    Private Sub enex_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If (iplmain.MenuItem7.Enabled = True) Then
            Retr.Enabled = True
        End If
        PictureBox8.Visible = False
        PictureBox7.Visible = False
        PictureBox10.Visible = False
        PictureBox5.Visible = False
        rexittxt.Visible = False
    End Sub
    ''' <summary>
    ''' Each rexit index shows exactly one of four picture boxes or the free-text rexittxt, and
    ''' hides the rest. Only index 4 reveals rexittxt, which switches Button1_Click to its free-text
    ''' branch. rotationex shows PictureBox10 for 90, PictureBox7 for 180, PictureBox8 for 270 and
    ''' PictureBox5 for 0, so a pairing changed here and not there makes the two disagree. With no
    ''' selection (index -1) no branch runs and visibility stays as it was.
    ''' </summary>
    Private Sub rexit_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rexit.SelectedIndexChanged
        If rexit.SelectedIndex = 2 Then
            PictureBox8.Visible = True
            PictureBox7.Visible = False
            PictureBox10.Visible = False
            PictureBox5.Visible = False
            rexittxt.Visible = False
        End If
        If rexit.SelectedIndex = 1 Then
            PictureBox8.Visible = False
            PictureBox7.Visible = True
            PictureBox10.Visible = False
            PictureBox5.Visible = False
            rexittxt.Visible = False
        End If
        If rexit.SelectedIndex = 0 Then
            PictureBox8.Visible = False
            PictureBox7.Visible = False
            PictureBox10.Visible = True
            PictureBox5.Visible = False
            rexittxt.Visible = False
        End If
        If rexit.SelectedIndex = 3 Then
            PictureBox8.Visible = False
            PictureBox7.Visible = False
            PictureBox10.Visible = False
            PictureBox5.Visible = True
            rexittxt.Visible = False
        End If
        If rexit.SelectedIndex = 4 Then
            PictureBox8.Visible = False
            PictureBox7.Visible = False
            PictureBox10.Visible = False
            PictureBox5.Visible = False
            rexittxt.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Builds one line of 18 fields, joined by ", ", in the order the parsers in bedit_Click and
    ''' lst_DoubleClick read back. The seventh field is always written as 8 and the parsers skip it,
    ''' so an edited line gets 8 there whatever it held before. Nothing happens unless renttxt is
    ''' visible, and no field is checked for content.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' rexittxt is visible only for the free-text rotation, either rexit index 4 or an angle
        ' other than 0, 90, 180 or 270 loaded by rotationex. This branch writes rexittxt's text as
        ' the eleventh field.
        If renttxt.Visible = True And rexittxt.Visible = True Then
            ' sky.Sorted is True, so each index names an item by its alphabetical position.
            ' Renaming or adding an item shifts which code it writes. This index-to-code table
            ' must stay the inverse of selectsky. With no sky item selected, no branch matches and
            ' result keeps its earlier text.
            If sky.SelectedIndex = 0 Then
                ' Example: sky index 0 puts ", 2, " between nme and flag as the fifteenth field.
                ' Every branch of this table differs only in that number.
                result.Text = xcord.Text + ", " + ycord.Text + ", " + zcord.Text + ", " + renttxt.Text + ", " + radentx.Text + ", " + radenty.Text + ", 8, " + xcord1.Text + ", " + ycord1.Text + ", " + zcord1.Text + ", " + rexittxt.Text + ", " + tno.Text + ", " + type.Text + ", " + nme.Text + ", 2, " + flag.Text + ", " + timeon.Text + ", " + timeof.Text
            ElseIf sky.SelectedIndex = 1 Then
                result.Text = xcord.Text + ", " + ycord.Text + ", " + zcord.Text + ", " + renttxt.Text + ", " + radentx.Text + ", " + radenty.Text + ", 8, " + xcord1.Text + ", " + ycord1.Text + ", " + zcord1.Text + ", " + rexittxt.Text + ", " + tno.Text + ", " + type.Text + ", " + nme.Text + ", 29, " + flag.Text + ", " + timeon.Text + ", " + timeof.Text
            ElseIf sky.SelectedIndex = 2 Then
                result.Text = xcord.Text + ", " + ycord.Text + ", " + zcord.Text + ", " + renttxt.Text + ", " + radentx.Text + ", " + radenty.Text + ", 8, " + xcord1.Text + ", " + ycord1.Text + ", " + zcord1.Text + ", " + rexittxt.Text + ", " + tno.Text + ", " + type.Text + ", " + nme.Text + ", 19, " + flag.Text + ", " + timeon.Text + ", " + timeof.Text
            ElseIf sky.SelectedIndex = 3 Then
                result.Text = xcord.Text + ", " + ycord.Text + ", " + zcord.Text + ", " + renttxt.Text + ", " + radentx.Text + ", " + radenty.Text + ", 8, " + xcord1.Text + ", " + ycord1.Text + ", " + zcord1.Text + ", " + rexittxt.Text + ", " + tno.Text + ", " + type.Text + ", " + nme.Text + ", 18, " + flag.Text + ", " + timeon.Text + ", " + timeof.Text
            ElseIf sky.SelectedIndex = 4 Then
                result.Text = xcord.Text + ", " + ycord.Text + ", " + zcord.Text + ", " + renttxt.Text + ", " + radentx.Text + ", " + radenty.Text + ", 8, " + xcord1.Text + ", " + ycord1.Text + ", " + zcord1.Text + ", " + rexittxt.Text + ", " + tno.Text + ", " + type.Text + ", " + nme.Text + ", 0, " + flag.Text + ", " + timeon.Text + ", " + timeof.Text

            ElseIf sky.SelectedIndex = 5 Then
                result.Text = xcord.Text + ", " + ycord.Text + ", " + zcord.Text + ", " + renttxt.Text + ", " + radentx.Text + ", " + radenty.Text + ", 8, " + xcord1.Text + ", " + ycord1.Text + ", " + zcord1.Text + ", " + rexittxt.Text + ", " + tno.Text + ", " + type.Text + ", " + nme.Text + ", 25, " + flag.Text + ", " + timeon.Text + ", " + timeof.Text

            ElseIf sky.SelectedIndex = 6 Then
                result.Text = xcord.Text + ", " + ycord.Text + ", " + zcord.Text + ", " + renttxt.Text + ", " + radentx.Text + ", " + radenty.Text + ", 8, " + xcord1.Text + ", " + ycord1.Text + ", " + zcord1.Text + ", " + rexittxt.Text + ", " + tno.Text + ", " + type.Text + ", " + nme.Text + ", 20, " + flag.Text + ", " + timeon.Text + ", " + timeof.Text

            ElseIf sky.SelectedIndex = 7 Then
                result.Text = xcord.Text + ", " + ycord.Text + ", " + zcord.Text + ", " + renttxt.Text + ", " + radentx.Text + ", " + radenty.Text + ", 8, " + xcord1.Text + ", " + ycord1.Text + ", " + zcord1.Text + ", " + rexittxt.Text + ", " + tno.Text + ", " + type.Text + ", " + nme.Text + ", 21, " + flag.Text + ", " + timeon.Text + ", " + timeof.Text
            ElseIf sky.SelectedIndex = 8 Then
                result.Text = xcord.Text + ", " + ycord.Text + ", " + zcord.Text + ", " + renttxt.Text + ", " + radentx.Text + ", " + radenty.Text + ", 8, " + xcord1.Text + ", " + ycord1.Text + ", " + zcord1.Text + ", " + rexittxt.Text + ", " + tno.Text + ", " + type.Text + ", " + nme.Text + ", 17, " + flag.Text + ", " + timeon.Text + ", " + timeof.Text
            ElseIf sky.SelectedIndex = 9 Then
                result.Text = xcord.Text + ", " + ycord.Text + ", " + zcord.Text + ", " + renttxt.Text + ", " + radentx.Text + ", " + radenty.Text + ", 8, " + xcord1.Text + ", " + ycord1.Text + ", " + zcord1.Text + ", " + rexittxt.Text + ", " + tno.Text + ", " + type.Text + ", " + nme.Text + ", 23, " + flag.Text + ", " + timeon.Text + ", " + timeof.Text
            ElseIf sky.SelectedIndex = 10 Then
                result.Text = xcord.Text + ", " + ycord.Text + ", " + zcord.Text + ", " + renttxt.Text + ", " + radentx.Text + ", " + radenty.Text + ", 8, " + xcord1.Text + ", " + ycord1.Text + ", " + zcord1.Text + ", " + rexittxt.Text + ", " + tno.Text + ", " + type.Text + ", " + nme.Text + ", 30, " + flag.Text + ", " + timeon.Text + ", " + timeof.Text
            ElseIf sky.SelectedIndex = 11 Then
                result.Text = xcord.Text + ", " + ycord.Text + ", " + zcord.Text + ", " + renttxt.Text + ", " + radentx.Text + ", " + radenty.Text + ", 8, " + xcord1.Text + ", " + ycord1.Text + ", " + zcord1.Text + ", " + rexittxt.Text + ", " + tno.Text + ", " + type.Text + ", " + nme.Text + ", 22, " + flag.Text + ", " + timeon.Text + ", " + timeof.Text
            ElseIf sky.SelectedIndex = 12 Then
                result.Text = xcord.Text + ", " + ycord.Text + ", " + zcord.Text + ", " + renttxt.Text + ", " + radentx.Text + ", " + radenty.Text + ", 8, " + xcord1.Text + ", " + ycord1.Text + ", " + zcord1.Text + ", " + rexittxt.Text + ", " + tno.Text + ", " + type.Text + ", " + nme.Text + ", 11, " + flag.Text + ", " + timeon.Text + ", " + timeof.Text
            ElseIf sky.SelectedIndex = 13 Then
                result.Text = xcord.Text + ", " + ycord.Text + ", " + zcord.Text + ", " + renttxt.Text + ", " + radentx.Text + ", " + radenty.Text + ", 8, " + xcord1.Text + ", " + ycord1.Text + ", " + zcord1.Text + ", " + rexittxt.Text + ", " + tno.Text + ", " + type.Text + ", " + nme.Text + ", 24, " + flag.Text + ", " + timeon.Text + ", " + timeof.Text
            ElseIf sky.SelectedIndex = 14 Then
                result.Text = xcord.Text + ", " + ycord.Text + ", " + zcord.Text + ", " + renttxt.Text + ", " + radentx.Text + ", " + radenty.Text + ", 8, " + xcord1.Text + ", " + ycord1.Text + ", " + zcord1.Text + ", " + rexittxt.Text + ", " + tno.Text + ", " + type.Text + ", " + nme.Text + ", 28, " + flag.Text + ", " + timeon.Text + ", " + timeof.Text
            ElseIf sky.SelectedIndex = 15 Then
                result.Text = xcord.Text + ", " + ycord.Text + ", " + zcord.Text + ", " + renttxt.Text + ", " + radentx.Text + ", " + radenty.Text + ", 8, " + xcord1.Text + ", " + ycord1.Text + ", " + zcord1.Text + ", " + rexittxt.Text + ", " + tno.Text + ", " + type.Text + ", " + nme.Text + ", 1, " + flag.Text + ", " + timeon.Text + ", " + timeof.Text
            ElseIf sky.SelectedIndex = 16 Then
                result.Text = xcord.Text + ", " + ycord.Text + ", " + zcord.Text + ", " + renttxt.Text + ", " + radentx.Text + ", " + radenty.Text + ", 8, " + xcord1.Text + ", " + ycord1.Text + ", " + zcord1.Text + ", " + rexittxt.Text + ", " + tno.Text + ", " + type.Text + ", " + nme.Text + ", 6, " + flag.Text + ", " + timeon.Text + ", " + timeof.Text
            ElseIf sky.SelectedIndex = 17 Then
                result.Text = xcord.Text + ", " + ycord.Text + ", " + zcord.Text + ", " + renttxt.Text + ", " + radentx.Text + ", " + radenty.Text + ", 8, " + xcord1.Text + ", " + ycord1.Text + ", " + zcord1.Text + ", " + rexittxt.Text + ", " + tno.Text + ", " + type.Text + ", " + nme.Text + ", 7, " + flag.Text + ", " + timeon.Text + ", " + timeof.Text
            ElseIf sky.SelectedIndex = 18 Then
                result.Text = xcord.Text + ", " + ycord.Text + ", " + zcord.Text + ", " + renttxt.Text + ", " + radentx.Text + ", " + radenty.Text + ", 8, " + xcord1.Text + ", " + ycord1.Text + ", " + zcord1.Text + ", " + rexittxt.Text + ", " + tno.Text + ", " + type.Text + ", " + nme.Text + ", 5, " + flag.Text + ", " + timeon.Text + ", " + timeof.Text
            End If
        ElseIf renttxt.Visible = True And rexittxt.Visible = False Then
            ' This branch uses the same index-to-code table as the one above; only the source of
            ' the eleventh field differs, rexit's selected item here. A change to one table has to
            ' be made in both.
            If sky.SelectedIndex = 0 Then
                result.Text = xcord.Text + ", " + ycord.Text + ", " + zcord.Text + ", " + renttxt.Text + ", " + radentx.Text + ", " + radenty.Text + ", 8, " + xcord1.Text + ", " + ycord1.Text + ", " + zcord1.Text + ", " + rexit.SelectedItem + ", " + tno.Text + ", " + type.Text + ", " + nme.Text + ", 2, " + flag.Text + ", " + timeon.Text + ", " + timeof.Text
            ElseIf sky.SelectedIndex = 1 Then
                result.Text = xcord.Text + ", " + ycord.Text + ", " + zcord.Text + ", " + renttxt.Text + ", " + radentx.Text + ", " + radenty.Text + ", 8, " + xcord1.Text + ", " + ycord1.Text + ", " + zcord1.Text + ", " + rexit.SelectedItem + ", " + tno.Text + ", " + type.Text + ", " + nme.Text + ", 29, " + flag.Text + ", " + timeon.Text + ", " + timeof.Text
            ElseIf sky.SelectedIndex = 2 Then
                result.Text = xcord.Text + ", " + ycord.Text + ", " + zcord.Text + ", " + renttxt.Text + ", " + radentx.Text + ", " + radenty.Text + ", 8, " + xcord1.Text + ", " + ycord1.Text + ", " + zcord1.Text + ", " + rexit.SelectedItem + ", " + tno.Text + ", " + type.Text + ", " + nme.Text + ", 19, " + flag.Text + ", " + timeon.Text + ", " + timeof.Text
            ElseIf sky.SelectedIndex = 3 Then
                result.Text = xcord.Text + ", " + ycord.Text + ", " + zcord.Text + ", " + renttxt.Text + ", " + radentx.Text + ", " + radenty.Text + ", 8, " + xcord1.Text + ", " + ycord1.Text + ", " + zcord1.Text + ", " + rexit.SelectedItem + ", " + tno.Text + ", " + type.Text + ", " + nme.Text + ", 18, " + flag.Text + ", " + timeon.Text + ", " + timeof.Text
            ElseIf sky.SelectedIndex = 4 Then
                result.Text = xcord.Text + ", " + ycord.Text + ", " + zcord.Text + ", " + renttxt.Text + ", " + radentx.Text + ", " + radenty.Text + ", 8, " + xcord1.Text + ", " + ycord1.Text + ", " + zcord1.Text + ", " + rexit.SelectedItem + ", " + tno.Text + ", " + type.Text + ", " + nme.Text + ", 0, " + flag.Text + ", " + timeon.Text + ", " + timeof.Text

            ElseIf sky.SelectedIndex = 5 Then
                result.Text = xcord.Text + ", " + ycord.Text + ", " + zcord.Text + ", " + renttxt.Text + ", " + radentx.Text + ", " + radenty.Text + ", 8, " + xcord1.Text + ", " + ycord1.Text + ", " + zcord1.Text + ", " + rexit.SelectedItem + ", " + tno.Text + ", " + type.Text + ", " + nme.Text + ", 25, " + flag.Text + ", " + timeon.Text + ", " + timeof.Text

            ElseIf sky.SelectedIndex = 6 Then
                result.Text = xcord.Text + ", " + ycord.Text + ", " + zcord.Text + ", " + renttxt.Text + ", " + radentx.Text + ", " + radenty.Text + ", 8, " + xcord1.Text + ", " + ycord1.Text + ", " + zcord1.Text + ", " + rexit.SelectedItem + ", " + tno.Text + ", " + type.Text + ", " + nme.Text + ", 20, " + flag.Text + ", " + timeon.Text + ", " + timeof.Text

            ElseIf sky.SelectedIndex = 7 Then
                result.Text = xcord.Text + ", " + ycord.Text + ", " + zcord.Text + ", " + renttxt.Text + ", " + radentx.Text + ", " + radenty.Text + ", 8, " + xcord1.Text + ", " + ycord1.Text + ", " + zcord1.Text + ", " + rexit.SelectedItem + ", " + tno.Text + ", " + type.Text + ", " + nme.Text + ", 21, " + flag.Text + ", " + timeon.Text + ", " + timeof.Text
            ElseIf sky.SelectedIndex = 8 Then
                result.Text = xcord.Text + ", " + ycord.Text + ", " + zcord.Text + ", " + renttxt.Text + ", " + radentx.Text + ", " + radenty.Text + ", 8, " + xcord1.Text + ", " + ycord1.Text + ", " + zcord1.Text + ", " + rexit.SelectedItem + ", " + tno.Text + ", " + type.Text + ", " + nme.Text + ", 17, " + flag.Text + ", " + timeon.Text + ", " + timeof.Text
            ElseIf sky.SelectedIndex = 9 Then
                result.Text = xcord.Text + ", " + ycord.Text + ", " + zcord.Text + ", " + renttxt.Text + ", " + radentx.Text + ", " + radenty.Text + ", 8, " + xcord1.Text + ", " + ycord1.Text + ", " + zcord1.Text + ", " + rexit.SelectedItem + ", " + tno.Text + ", " + type.Text + ", " + nme.Text + ", 23, " + flag.Text + ", " + timeon.Text + ", " + timeof.Text
            ElseIf sky.SelectedIndex = 10 Then
                result.Text = xcord.Text + ", " + ycord.Text + ", " + zcord.Text + ", " + renttxt.Text + ", " + radentx.Text + ", " + radenty.Text + ", 8, " + xcord1.Text + ", " + ycord1.Text + ", " + zcord1.Text + ", " + rexit.SelectedItem + ", " + tno.Text + ", " + type.Text + ", " + nme.Text + ", 30, " + flag.Text + ", " + timeon.Text + ", " + timeof.Text
            ElseIf sky.SelectedIndex = 11 Then
                result.Text = xcord.Text + ", " + ycord.Text + ", " + zcord.Text + ", " + renttxt.Text + ", " + radentx.Text + ", " + radenty.Text + ", 8, " + xcord1.Text + ", " + ycord1.Text + ", " + zcord1.Text + ", " + rexit.SelectedItem + ", " + tno.Text + ", " + type.Text + ", " + nme.Text + ", 22, " + flag.Text + ", " + timeon.Text + ", " + timeof.Text
            ElseIf sky.SelectedIndex = 12 Then
                result.Text = xcord.Text + ", " + ycord.Text + ", " + zcord.Text + ", " + renttxt.Text + ", " + radentx.Text + ", " + radenty.Text + ", 8, " + xcord1.Text + ", " + ycord1.Text + ", " + zcord1.Text + ", " + rexit.SelectedItem + ", " + tno.Text + ", " + type.Text + ", " + nme.Text + ", 11, " + flag.Text + ", " + timeon.Text + ", " + timeof.Text
            ElseIf sky.SelectedIndex = 13 Then
                result.Text = xcord.Text + ", " + ycord.Text + ", " + zcord.Text + ", " + renttxt.Text + ", " + radentx.Text + ", " + radenty.Text + ", 8, " + xcord1.Text + ", " + ycord1.Text + ", " + zcord1.Text + ", " + rexit.SelectedItem + ", " + tno.Text + ", " + type.Text + ", " + nme.Text + ", 24, " + flag.Text + ", " + timeon.Text + ", " + timeof.Text
            ElseIf sky.SelectedIndex = 14 Then
                result.Text = xcord.Text + ", " + ycord.Text + ", " + zcord.Text + ", " + renttxt.Text + ", " + radentx.Text + ", " + radenty.Text + ", 8, " + xcord1.Text + ", " + ycord1.Text + ", " + zcord1.Text + ", " + rexit.SelectedItem + ", " + tno.Text + ", " + type.Text + ", " + nme.Text + ", 28, " + flag.Text + ", " + timeon.Text + ", " + timeof.Text
            ElseIf sky.SelectedIndex = 15 Then
                result.Text = xcord.Text + ", " + ycord.Text + ", " + zcord.Text + ", " + renttxt.Text + ", " + radentx.Text + ", " + radenty.Text + ", 8, " + xcord1.Text + ", " + ycord1.Text + ", " + zcord1.Text + ", " + rexit.SelectedItem + ", " + tno.Text + ", " + type.Text + ", " + nme.Text + ", 1, " + flag.Text + ", " + timeon.Text + ", " + timeof.Text
            ElseIf sky.SelectedIndex = 16 Then
                result.Text = xcord.Text + ", " + ycord.Text + ", " + zcord.Text + ", " + renttxt.Text + ", " + radentx.Text + ", " + radenty.Text + ", 8, " + xcord1.Text + ", " + ycord1.Text + ", " + zcord1.Text + ", " + rexit.SelectedItem + ", " + tno.Text + ", " + type.Text + ", " + nme.Text + ", 6, " + flag.Text + ", " + timeon.Text + ", " + timeof.Text
            ElseIf sky.SelectedIndex = 17 Then
                result.Text = xcord.Text + ", " + ycord.Text + ", " + zcord.Text + ", " + renttxt.Text + ", " + radentx.Text + ", " + radenty.Text + ", 8, " + xcord1.Text + ", " + ycord1.Text + ", " + zcord1.Text + ", " + rexit.SelectedItem + ", " + tno.Text + ", " + type.Text + ", " + nme.Text + ", 7, " + flag.Text + ", " + timeon.Text + ", " + timeof.Text
            ElseIf sky.SelectedIndex = 18 Then
                result.Text = xcord.Text + ", " + ycord.Text + ", " + zcord.Text + ", " + renttxt.Text + ", " + radentx.Text + ", " + radenty.Text + ", 8, " + xcord1.Text + ", " + ycord1.Text + ", " + zcord1.Text + ", " + rexit.SelectedItem + ", " + tno.Text + ", " + type.Text + ", " + nme.Text + ", 5, " + flag.Text + ", " + timeon.Text + ", " + timeof.Text
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shows help text only; no field or list changes.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        MsgBox("Default is 2 or 8, Its Unknown", MsgBoxStyle.OkOnly, "HELP!")
    End Sub

    ''' <summary>
    ''' Shows help text only, like Button3.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        MsgBox("Default is 0, probably unknown", MsgBoxStyle.OkOnly, "HELP!")
    End Sub
    ''' <summary>
    ''' Char.IsLetter rejects only letters. Digits, '-', '.', ',', '#' and other symbols still pass,
    ''' as does pasted text, so the field can hold non-numbers. On a letter the whole field is
    ''' cleared after the message, not just the key dropped, and e.Handled keeps the letter itself
    ''' out. A ',' typed here later shifts every following field when the line is parsed back.
    ''' </summary>
    Private Sub xcord_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles xcord.KeyPress
        If (Char.IsLetter(e.KeyChar)) Then
            MsgBox("Enter numerical values only")
            xcord.Text = ""
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Same letter-only check for xcord1, which is written as the eighth field.
    ''' </summary>
    Private Sub xcord1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles xcord1.KeyPress
        If (Char.IsLetter(e.KeyChar)) Then
            MsgBox("Enter numerical values only")
            xcord1.Text = ""
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Same letter-only check; ycord is the second field.
    ''' </summary>
    Private Sub ycord_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ycord.KeyPress
        If (Char.IsLetter(e.KeyChar)) Then
            MsgBox("Enter numerical values only")
            ycord.Text = ""
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Same letter-only check; ycord1 is the ninth field.
    ''' </summary>
    Private Sub ycord1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ycord1.KeyPress
        If (Char.IsLetter(e.KeyChar)) Then
            MsgBox("Enter numerical values only")
            ycord1.Text = ""
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Same letter-only check; zcord is the third field.
    ''' </summary>
    Private Sub zcord_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles zcord.KeyPress
        If (Char.IsLetter(e.KeyChar)) Then
            MsgBox("Enter numerical values only")
            zcord.Text = ""
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Same letter-only check; zcord1 is the tenth field.
    ''' </summary>
    Private Sub zcord1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles zcord1.KeyPress
        If (Char.IsLetter(e.KeyChar)) Then
            MsgBox("Enter numerical values only")
            zcord1.Text = ""
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Same letter-only check; radentx is the fifth field.
    ''' </summary>
    Private Sub radentx_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles radentx.KeyPress
        If (Char.IsLetter(e.KeyChar)) Then
            MsgBox("Enter numerical values only")
            radentx.Text = ""
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Same letter-only check; radenty is the sixth field.
    ''' </summary>
    Private Sub radenty_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles radenty.KeyPress
        If (Char.IsLetter(e.KeyChar)) Then
            MsgBox("Enter numerical values only")
            radenty.Text = ""
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' renttxt is the fourth field, and its Visible state also decides whether Button1_Click writes
    ''' anything at all.
    ''' </summary>
    Private Sub renttxt_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles renttxt.KeyPress
        If (Char.IsLetter(e.KeyChar)) Then
            MsgBox("Enter numerical values only")
            renttxt.Text = ""
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' rexittxt's text becomes the eleventh field only while the box is visible. When rotationex
    ''' fills it, the text is an Integer converted back to a string.
    ''' </summary>
    Private Sub rexittxt_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles rexittxt.KeyPress
        If (Char.IsLetter(e.KeyChar)) Then
            MsgBox("Enter numerical values only")
            rexittxt.Text = ""
            e.Handled = True
        End If
    End Sub


    ''' <summary>
    ''' timeof is the last field, so the c = 17 step reads everything after the seventeenth comma
    ''' into it as one field, commas included.
    ''' </summary>
    Private Sub timeof_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles timeof.KeyPress
        If (Char.IsLetter(e.KeyChar)) Then
            MsgBox("Enter numerical values only")
            timeof.Text = ""
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' timeon is the seventeenth field, read by the c = 16 step.
    ''' </summary>
    Private Sub timeon_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles timeon.KeyPress
        If (Char.IsLetter(e.KeyChar)) Then
            MsgBox("Enter numerical values only")
            timeon.Text = ""
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' tno is the twelfth field, written between the rotation and type.
    ''' </summary>
    Private Sub tno_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tno.KeyPress
        If (Char.IsLetter(e.KeyChar)) Then
            MsgBox("Enter numerical values only")
            tno.Text = ""
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' type is the thirteenth field; Button6 lists the values that are summed into it.
    ''' </summary>
    Private Sub type_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles type.KeyPress
        If (Char.IsLetter(e.KeyChar)) Then
            MsgBox("Enter numerical values only")
            type.Text = ""
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' flag is the sixteenth field, written right after the sky code.
    ''' </summary>
    Private Sub flag_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles flag.KeyPress
        If (Char.IsLetter(e.KeyChar)) Then
            MsgBox("Enter numerical values only")
            flag.Text = ""
            e.Handled = True
        End If
    End Sub

    Private Sub result_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles result.TextChanged

    End Sub

    ''' <summary>
    ''' Appends result to the end of lst in both modes. An edited line therefore moves from its old
    ''' position to the bottom and is later written back to Text1 there. Example: after two adds and
    ''' one edit, lblmsg reads "2 IPL line(s) added" over "1 IPL line(s) edited". Any other caption
    ''' adds nothing.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Stops an empty entry from being added, which would otherwise become a blank line inside
        ' the section on close.
        If result.Text = "" Then
            MsgBox("IPL line not found.", MsgBoxStyle.Information)
            Exit Sub
        End If
        If Button7.Text = "Add Line" Then
            nmbr = nmbr + 1
            lblmsg.Text = nmbr.ToString + " IPL line(s) added" + Environment.NewLine + nmbre.ToString + " IPL line(s) edited"
            bedit.Enabled = True
            ' Duplicates are allowed: pressing Add twice stores the same text twice.
            lst.Items.Add(result.Text)
        ElseIf Button7.Text = "OK" Then
            nmbre = nmbre + 1
            lblmsg.Text = nmbr.ToString + " IPL line(s) added" + Environment.NewLine + nmbre.ToString + " IPL line(s) edited"
            bedit.Enabled = True
            lst.Items.Add(result.Text)
            ' Restoring the caption ends the edit, so FormClosing no longer writes result
            ' separately and lst_DoubleClick parses lines again.
            Button7.Text = "Add Line"
        End If
    End Sub

    ''' <summary>
    ''' Shows the table of type values; nothing on the form changes.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        MsgBox("Value   Description" + Environment.NewLine + "1          Only used for interior markers" + Environment.NewLine + "2          Used mostly for interior markers; also Big Ear & LS Skyscraper" + Environment.NewLine + "4          Used with almost all exterior markers that link to interiors" + Environment.NewLine + "8          Used with unlockable non-mission interior markers" + Environment.NewLine + "32        Marker transports cars" + Environment.NewLine + "64        Marker transports bikes/motorcycles" + Environment.NewLine + Environment.NewLine + "To use above type(s) , add the value of the type(s) in the previous value of the type." + Environment.NewLine + "eg. 15(previous)+32(for transport cars)=47(new value of type)")
    End Sub

    ''' <summary>
    ''' Asks for confirmation, then removes the selected entry. The added and edited counters stay
    ''' as they are.
    ''' </summary>
    Private Sub bdel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bdel.Click
        ' With no selection SelectedItem is Nothing, which VB's = treats as equal to "". So both
        ' no selection and a selected empty line stop here.
        If lst.SelectedItem = "" Then
            MsgBox("Please Select Line First.", MsgBoxStyle.Information)
            Exit Sub
        End If
        Dim answer As DialogResult
        'Displays the MessageBox.
        answer = MessageBox.Show("Do You Want To Delete This Line?", "IPL HELPER", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        Select Case answer
            Case DialogResult.Yes
                ' Remove takes the first entry equal to the selected text, so with duplicate lines
                ' an earlier identical copy may go instead. The text left in the list is the same
                ' either way.
                lst.Items.Remove(lst.SelectedItem)

            Case DialogResult.No
        End Select
    End Sub

    ''' <summary>
    ''' Uses the same parse as bedit_Click, but leaves the line in lst and Button7 on "Add Line".
    ''' Adding afterwards appends a second copy of the line. A line that won't parse is reported as
    ''' Edit reports it.
    ''' </summary>
    Private Sub lst_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lst.DoubleClick
        ' A line taken out by Edit lives only in result until OK, so it is not overwritten.
        If Button7.Text = "OK" Then Exit Sub
        ' A conversion failure below jumps to the Catch. Fields filled before the failing comma
        ' keep their new values.
        Try
            result.Text = lst.SelectedItem
            Dim vLen As Integer = Len(result.Text), fldStart, ctr As Integer, c As Integer
            Dim s As String, fldLen As Integer
            ' Scans one character at a time; c counts the commas seen and fldStart marks where the
            ' current field begins. Example: for "1, 2, 3" the comma at 2 sets xcord to "1" and
            ' fldStart to 3. The comma at 5 gives fldLen = 5 - 3 = 2, so ycord gets " 2", trimmed
            ' to "2". A comma inside any field shifts every later field by one.
            For ctr = 1 To vLen Step 1
                s = Mid(result.Text, ctr, 1)
                If s = "," Then
                    If c = 0 Then
                        ' The first field is not trimmed, so leading spaces in the line stay in
                        ' xcord.
                        xcord.Text = Mid(result.Text, 1, ctr - 1)
                        fldStart = ctr + 1
                        c = c + 1
                    ElseIf c = 1 Then
                        fldLen = ctr - fldStart
                        ycord.Text = Mid(result.Text, fldStart, fldLen)
                        ycord.Text = ycord.Text.Trim
                        fldStart = ctr + 1
                        c = c + 1
                    ElseIf c = 2 Then
                        fldLen = ctr - fldStart
                        zcord.Text = Mid(result.Text, fldStart, fldLen)
                        zcord.Text = zcord.Text.Trim
                        fldStart = ctr + 1
                        c = c + 1
                    ElseIf c = 3 Then
                        fldLen = ctr - fldStart
                        renttxt.Text = Mid(result.Text, fldStart, fldLen)
                        renttxt.Text = renttxt.Text.Trim
                        fldStart = ctr + 1
                        c = c + 1
                    ElseIf c = 4 Then
                        fldLen = ctr - fldStart
                        radentx.Text = Mid(result.Text, fldStart, fldLen)
                        radentx.Text = radentx.Text.Trim
                        fldStart = ctr + 1
                        c = c + 1
                    ElseIf c = 5 Then
                        fldLen = ctr - fldStart
                        radenty.Text = Mid(result.Text, fldStart, fldLen)
                        radenty.Text = radenty.Text.Trim
                        fldStart = ctr + 1
                        c = c + 1
                    ElseIf c = 6 Then
                        ' The seventh field is passed over without being read, because
                        ' Button1_Click always writes 8 there.
                        fldStart = ctr + 1
                        c = c + 1
                    ElseIf c = 7 Then
                        fldLen = ctr - fldStart
                        xcord1.Text = Mid(result.Text, fldStart, fldLen)
                        xcord1.Text = xcord1.Text.Trim
                        fldStart = ctr + 1
                        c = c + 1
                    ElseIf c = 8 Then
                        fldLen = ctr - fldStart
                        ycord1.Text = Mid(result.Text, fldStart, fldLen)
                        ycord1.Text = ycord1.Text.Trim
                        fldStart = ctr + 1
                        c = c + 1
                    ElseIf c = 9 Then
                        fldLen = ctr - fldStart
                        zcord1.Text = Mid(result.Text, fldStart, fldLen)
                        zcord1.Text = zcord1.Text.Trim
                        fldStart = ctr + 1
                        c = c + 1
                    ElseIf c = 10 Then
                        fldLen = ctr - fldStart
                        ' Assigning the text to the Integer rotex converts it, so " 90" becomes
                        ' 90. Text that is not a number throws and ends in the Catch, before tno
                        ' and the later fields are read.
                        rotex = Mid(result.Text, fldStart, fldLen)
                        rotationex()
                        fldStart = ctr + 1
                        c = c + 1
                    ElseIf c = 11 Then
                        fldLen = ctr - fldStart
                        tno.Text = Mid(result.Text, fldStart, fldLen)
                        tno.Text = tno.Text.Trim
                        fldStart = ctr + 1
                        c = c + 1
                    ElseIf c = 12 Then
                        fldLen = ctr - fldStart
                        type.Text = Mid(result.Text, fldStart, fldLen)
                        type.Text = type.Text.Trim
                        fldStart = ctr + 1
                        c = c + 1
                    ElseIf c = 13 Then
                        fldLen = ctr - fldStart
                        nme.Text = Mid(result.Text, fldStart, fldLen)
                        nme.Text = nme.Text.Trim
                        fldStart = ctr + 1
                        c = c + 1
                    ElseIf c = 14 Then
                        fldLen = ctr - fldStart
                        ' Converted the same way into skycode; a non-number here ends in the Catch
                        ' before flag, timeon and timeof are read.
                        skycode = Mid(result.Text, fldStart, fldLen)
                        selectsky()
                        fldStart = ctr + 1
                        c = c + 1
                    ElseIf c = 15 Then
                        fldLen = ctr - fldStart
                        flag.Text = Mid(result.Text, fldStart, fldLen)
                        flag.Text = flag.Text.Trim
                        fldStart = ctr + 1
                        c = c + 1
                    ElseIf c = 16 Then
                        fldLen = ctr - fldStart
                        timeon.Text = Mid(result.Text, fldStart, fldLen)
                        timeon.Text = timeon.Text.Trim
                        fldStart = ctr + 1
                        c = c + 1
                    End If
                    If c = 17 Then
                        fldLen = vLen - ctr
                        timeof.Text = Mid(result.Text, fldStart, fldLen)
                        timeof.Text = timeof.Text.Trim
                        fldStart = ctr + 1
                        c = c + 1
                    End If
                End If

            Next
        Catch
            ' Shown for any exception in the parse, whatever its cause. In this handler the list
            ' and Button7 are left as they were.
            MsgBox("IPL Contains some other characters like '#' or any.Please remove it then use.")
        End Try
    End Sub

    ''' <summary>
    ''' Delete follows the selection. It is off both for no selection and for an empty line, by the
    ''' same Nothing-equals-"" comparison bdel_Click uses.
    ''' </summary>
    Private Sub lst_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lst.SelectedIndexChanged
        If lst.SelectedItem = "" Then
            bdel.Enabled = False
        Else
            bdel.Enabled = True
        End If
    End Sub
#Region "button retrieve"
    ''' <summary>
    ''' Moves every line between the first "enex" line and the next "end" line into lst, then
    ''' deletes those lines from Text1. The header and "end" lines stay in place so FormClosing can
    ''' write the list back after the header.
    ''' </summary>
    Private Sub Retr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Retr.Click
        Dim span As Integer = 0, line As String
        Dim found As Boolean = False
        ' had lets the message count only the lines added by this click, since lst may already
        ' hold lines added through Button7.
        Dim had As Integer = lst.Items.Count
        For J As Integer = 0 To iplmain.Text1.Lines.Length - 1
            line = iplmain.Text1.Lines(J)
            ' Matches only a line that is exactly "enex"; a different case or trailing spaces make
            ' it an ordinary line. The selection starts at the first character of the following
            ' line, so the header itself is not deleted.
            If line = "enex" Then
                found = True
                iplmain.Text1.SelectionStart = iplmain.Text1.GetFirstCharIndexFromLine(J + 1)
            ElseIf line = "end" Then
                ' The first section's "end" stops the search, so the deletion stays inside it.
                If found Then Exit For
            Else
                If found = True Then
                    lst.Items.Add(line)
                    ' The +1 counts one character per line break, so the deleted span matches the
                    ' removed lines only when each line ends in a single character. Example: lines
                    ' "a, b" and "c" give span = (4 + 1) + (1 + 1) = 7.
                    span = span + Len(line) + 1
                End If
            End If
        Next
        ' A single deletion after the loop keeps the line indexes of Text1.Lines fixed while
        ' scanning; deleting inside the loop would shift the lines still to be read.
        iplmain.Text1.SelectionLength = span
        iplmain.Text1.SelectedText = ""
        ' span is zero when there is no header or the section holds no lines. SelectionLength is
        ' then zero and nothing is deleted.
        If span = 0 Then
            MsgBox("No Line Found.", MsgBoxStyle.Information)
        Else
            MsgBox(lst.Items.Count - had & " Line(s) found." & Environment.NewLine & "The line(s) deleted from IPL and when click on exit all line(s) will add/back automatically to their positions", MsgBoxStyle.Information)
            bedit.Enabled = True
            ' Retr turns off after a successful retrieve, so the section is cut only once and
            ' FormClosing writes it back once.
            Retr.Enabled = False
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Same split as lst_DoubleClick, but afterwards it takes the line out of lst and switches
    ''' Button7 to "OK". Those two steps follow the parse inside the Try, so a line that fails to
    ''' parse stays in lst and the caption is left unchanged.
    ''' </summary>
    Private Sub bedit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bedit.Click
        Try
            ' The method stops here before result is touched, so an edit that is under way keeps
            ' its text.
            If lst.SelectedItem = "" Then
                MsgBox("Please Select Line First.", MsgBoxStyle.MsgBoxHelp)
                Exit Sub
            End If
            result.Text = lst.SelectedItem
            Dim vLen As Integer = Len(result.Text), fldStart, ctr As Integer, c As Integer
            Dim s As String, fldLen As Integer
            ' Fields are read in the order Button1_Click writes them: the eleventh through rotex
            ' and rotationex, and the fifteenth through skycode and selectsky.
            For ctr = 1 To vLen Step 1
                s = Mid(result.Text, ctr, 1)
                If s = "," Then
                    If c = 0 Then
                        xcord.Text = Mid(result.Text, 1, ctr - 1)
                        fldStart = ctr + 1
                        c = c + 1
                    ElseIf c = 1 Then
                        fldLen = ctr - fldStart
                        ycord.Text = Mid(result.Text, fldStart, fldLen)
                        ycord.Text = ycord.Text.Trim
                        fldStart = ctr + 1
                        c = c + 1
                    ElseIf c = 2 Then
                        fldLen = ctr - fldStart
                        zcord.Text = Mid(result.Text, fldStart, fldLen)
                        zcord.Text = zcord.Text.Trim
                        fldStart = ctr + 1
                        c = c + 1
                    ElseIf c = 3 Then
                        fldLen = ctr - fldStart
                        renttxt.Text = Mid(result.Text, fldStart, fldLen)
                        renttxt.Text = renttxt.Text.Trim
                        fldStart = ctr + 1
                        c = c + 1
                    ElseIf c = 4 Then
                        fldLen = ctr - fldStart
                        radentx.Text = Mid(result.Text, fldStart, fldLen)
                        radentx.Text = radentx.Text.Trim
                        fldStart = ctr + 1
                        c = c + 1
                    ElseIf c = 5 Then
                        fldLen = ctr - fldStart
                        radenty.Text = Mid(result.Text, fldStart, fldLen)
                        radenty.Text = radenty.Text.Trim
                        fldStart = ctr + 1
                        c = c + 1
                    ElseIf c = 6 Then
                        fldStart = ctr + 1
                        c = c + 1
                    ElseIf c = 7 Then
                        fldLen = ctr - fldStart
                        xcord1.Text = Mid(result.Text, fldStart, fldLen)
                        xcord1.Text = xcord1.Text.Trim
                        fldStart = ctr + 1
                        c = c + 1
                    ElseIf c = 8 Then
                        fldLen = ctr - fldStart
                        ycord1.Text = Mid(result.Text, fldStart, fldLen)
                        ycord1.Text = ycord1.Text.Trim
                        fldStart = ctr + 1
                        c = c + 1
                    ElseIf c = 9 Then
                        fldLen = ctr - fldStart
                        zcord1.Text = Mid(result.Text, fldStart, fldLen)
                        zcord1.Text = zcord1.Text.Trim
                        fldStart = ctr + 1
                        c = c + 1
                    ElseIf c = 10 Then
                        fldLen = ctr - fldStart
                        ' rotationex runs in the middle of the parse, so rexit and the rotation
                        ' displays change before the later fields are read.
                        rotex = Mid(result.Text, fldStart, fldLen)
                        rotationex()
                        fldStart = ctr + 1
                        c = c + 1
                    ElseIf c = 11 Then
                        fldLen = ctr - fldStart
                        tno.Text = Mid(result.Text, fldStart, fldLen)
                        tno.Text = tno.Text.Trim
                        fldStart = ctr + 1
                        c = c + 1
                    ElseIf c = 12 Then
                        fldLen = ctr - fldStart
                        type.Text = Mid(result.Text, fldStart, fldLen)
                        type.Text = type.Text.Trim
                        fldStart = ctr + 1
                        c = c + 1
                    ElseIf c = 13 Then
                        fldLen = ctr - fldStart
                        nme.Text = Mid(result.Text, fldStart, fldLen)
                        nme.Text = nme.Text.Trim
                        fldStart = ctr + 1
                        c = c + 1
                    ElseIf c = 14 Then
                        fldLen = ctr - fldStart
                        skycode = Mid(result.Text, fldStart, fldLen)
                        selectsky()
                        fldStart = ctr + 1
                        c = c + 1
                    ElseIf c = 15 Then
                        fldLen = ctr - fldStart
                        flag.Text = Mid(result.Text, fldStart, fldLen)
                        flag.Text = flag.Text.Trim
                        fldStart = ctr + 1
                        c = c + 1
                    ElseIf c = 16 Then
                        fldLen = ctr - fldStart
                        timeon.Text = Mid(result.Text, fldStart, fldLen)
                        timeon.Text = timeon.Text.Trim
                        fldStart = ctr + 1
                        c = c + 1
                    End If
                    ' This runs in the same pass as the 17th comma, right after the c = 16 branch
                    ' sets timeon, so fldStart already points past that comma. fldLen = vLen - ctr
                    ' takes the rest of the line. Example: vLen = 63 with the comma at 60 gives
                    ' fldLen = 3, " 24", trimmed to "24". Later commas stay inside timeof because c
                    ' is then 18 and no branch matches. A line with fewer than 17 commas leaves the
                    ' later fields holding their previous values.
                    If c = 17 Then
                        fldLen = vLen - ctr
                        timeof.Text = Mid(result.Text, fldStart, fldLen)
                        timeof.Text = timeof.Text.Trim
                        fldStart = ctr + 1
                        c = c + 1
                    End If
                End If

            Next
            ' Edit stays off until Button7_Click re-adds the line.
            bedit.Enabled = False
            ' From here until Button7_Click resets the caption, FormClosing also writes result and
            ' double-clicks on lst are ignored.
            Button7.Text = "OK"
            lst.Items.Remove(lst.SelectedItem)
        Catch
            MsgBox("IPL Contains some other characters like '#' or any.Please remove it then use.")
        End Try
    End Sub

    ''' <summary>
    ''' Inverse of the table in Button1_Click: selects the sky item whose code matches skycode. A
    ''' code not listed leaves sky on its previous selection, and Make then writes that item's code
    ''' instead.
    ''' </summary>
    Public Sub selectsky()
        ' Example: a fifteenth field of 0 selects index 4, the item for which Button1_Click writes
        ' ", 0, " back.
        If skycode = 2 Then
            sky.SelectedIndex = 0
        ElseIf skycode = 29 Then
            sky.SelectedIndex = 1
        ElseIf skycode = 19 Then
            sky.SelectedIndex = 2
        ElseIf skycode = 18 Then
            sky.SelectedIndex = 3
        ElseIf skycode = 0 Then
            sky.SelectedIndex = 4
        ElseIf skycode = 25 Then
            sky.SelectedIndex = 5
        ElseIf skycode = 20 Then
            sky.SelectedIndex = 6
        ElseIf skycode = 21 Then
            sky.SelectedIndex = 7
        ElseIf skycode = 17 Then
            sky.SelectedIndex = 8
        ElseIf skycode = 23 Then
            sky.SelectedIndex = 9
        ElseIf skycode = 30 Then
            sky.SelectedIndex = 10
        ElseIf skycode = 22 Then
            sky.SelectedIndex = 11
        ElseIf skycode = 11 Then
            sky.SelectedIndex = 12
        ElseIf skycode = 24 Then
            sky.SelectedIndex = 13
        ElseIf skycode = 28 Then
            sky.SelectedIndex = 14
        ElseIf skycode = 1 Then
            sky.SelectedIndex = 15
        ElseIf skycode = 6 Then
            sky.SelectedIndex = 16
        ElseIf skycode = 7 Then
            sky.SelectedIndex = 17
        ElseIf skycode = 5 Then
            sky.SelectedIndex = 18
        End If
    End Sub
    ''' <summary>
    ''' Shows one of four fixed angles through rexit and its picture box, or any other number in
    ''' rexittxt. Selecting an item can fire rexit_SelectedIndexChanged first; the visibility lines
    ''' here run after it, so they decide what is shown. Example: rotex = 45 hides the four boxes
    ''' and puts "45" in rexittxt, which then sends Button1_Click to its free-text branch.
    ''' </summary>
    Public Sub rotationex()
        If rotex = 0 Then
            rexit.SelectedItem = "0"
            PictureBox5.Visible = True
            PictureBox10.Visible = False
            PictureBox7.Visible = False
            PictureBox8.Visible = False
            rexittxt.Visible = False
        ElseIf rotex = 90 Then
            rexit.SelectedItem = "90"
            PictureBox5.Visible = False
            PictureBox10.Visible = True
            PictureBox7.Visible = False
            PictureBox8.Visible = False
            rexittxt.Visible = False

        ElseIf rotex = 180 Then
            rexit.SelectedItem = "180"
            PictureBox5.Visible = False
            PictureBox10.Visible = False
            PictureBox7.Visible = True
            PictureBox8.Visible = False
            rexittxt.Visible = False
        ElseIf rotex = 270 Then
            rexit.SelectedItem = "270"
            PictureBox5.Visible = False
            PictureBox10.Visible = False
            PictureBox7.Visible = False
            PictureBox8.Visible = True
            rexittxt.Visible = False
        Else
            rexit.Text = "Rotation"
            PictureBox5.Visible = False
            PictureBox10.Visible = False
            PictureBox7.Visible = False
            PictureBox8.Visible = False
            rexittxt.Visible = True
            ' rexittxt gets the converted Integer, so " 045" read from the line comes back as
            ' "45".
            rexittxt.Text = rotex
        End If
    End Sub
End Class
