''' <summary>
''' Builds garage lines of the form "x, y, z, line x, line y, cube x, cube y, cube z, door flag,
''' type, name", keeps them in lst, and writes them into iplmain's text when the form closes.
''' </summary>
Public Class grge
    ''' <summary>
    ''' nmbr counts lines added and nmbre counts lines re-added after editing.
    ''' </summary>
    Dim nmbr, nmbre As Integer

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        result.Text = xcord.Text & ", " & ycord.Text & ", " & zcord.Text & ", " & linex.Text & ", " & liney.Text & ", " & cubex.Text & ", " & cubey.Text & ", " & cubez.Text & ", " & door.Text & ", " & type.Text & ", " & nme.Text
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub xcord_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles xcord.KeyPress, ycord.KeyPress, zcord.KeyPress, linex.KeyPress, liney.KeyPress, cubex.KeyPress, cubey.KeyPress, cubez.KeyPress, door.KeyPress, type.KeyPress
        numbersonly(sender, e)
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        addline(result, Button7, bedit, lst, lblmsg, nmbr, nmbre)
    End Sub

    Private Sub grge_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        writeback("grge", lst, Button7, result)
    End Sub

    Private Sub grge_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Retrieve is offered only when iplmain.MenuItem7 is enabled at load time.
        If iplmain.MenuItem7.Enabled = True Then
            Retr.Enabled = True
        End If
    End Sub

    Private Sub bdel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bdel.Click
        deleteline(lst)
    End Sub

    Private Sub Retr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Retr.Click
        retrieve("grge", lst, bedit, Retr)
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
        splitline(result.Text, xcord, ycord, zcord, linex, liney, cubex, cubey, cubez, door, type, nme)
    End Sub

    Private Sub lst_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lst.SelectedIndexChanged
        ' Delete is enabled only while an item is selected.
        bdel.Enabled = lst.SelectedItem <> ""
    End Sub

End Class
