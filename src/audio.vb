''' <summary>
''' Builds sphere audio zone lines of the form "name, sound id, switch, x, y, z, radius", keeps them
''' in lst, and writes them into iplmain's text under "auzo" when the form closes.
''' </summary>
Public Class audio
    ''' <summary>
    ''' nmbr counts lines added and nmbre counts lines re-added after editing.
    ''' </summary>
    Dim nmbr, nmbre As Integer

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        result.Text = nme.Text & ", " & sound.Text & ", " & onoff.Text & ", " & xcord.Text & ", " & ycord.Text & ", " & zcord.Text & ", " & radius.Text
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub xcord_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles sound.KeyPress, onoff.KeyPress, xcord.KeyPress, ycord.KeyPress, zcord.KeyPress, radius.KeyPress
        numbersonly(sender, e)
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        addline(result, Button7, bedit, lst, lblmsg, nmbr, nmbre)
    End Sub

    Private Sub audio_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        writeback("auzo", lst, Button7, result)
    End Sub

    Private Sub audio_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Retrieve is offered only when iplmain.MenuItem7 is enabled at load time.
        If iplmain.MenuItem7.Enabled = True Then
            Retr.Enabled = True
        End If
    End Sub

    Private Sub bdel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bdel.Click
        deleteline(lst)
    End Sub

    Private Sub Retr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Retr.Click
        retrieve("auzo", lst, bedit, Retr)
    End Sub

    Private Sub bedit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bedit.Click
        If lst.SelectedItem <> "" Then lst_DoubleClick(sender, e)
        editline(lst, bedit, Button7)
    End Sub

    ''' <summary>
    ''' Loads the selected line into the boxes. The line stays in the list and Button7 keeps its
    ''' text, so the fields can be reused to make a new line.
    ''' </summary>
    Private Sub lst_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lst.DoubleClick
        ' A line taken out by Edit lives only in result until OK, so it is not overwritten.
        If Button7.Text = "OK" Then Exit Sub
        result.Text = lst.SelectedItem
        splitline(result.Text, nme, sound, onoff, xcord, ycord, zcord, radius)
    End Sub

    Private Sub lst_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lst.SelectedIndexChanged
        ' Delete is enabled only while an item is selected.
        bdel.Enabled = lst.SelectedItem <> ""
    End Sub

End Class
