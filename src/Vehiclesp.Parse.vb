' Fills the form's boxes from one comma-separated line. Double-clicking a list entry copies it
' into result, then walks it character by character and hands each field to its own box. The
' fourth field goes through rot and rotation(), which shows one of four pictures or the raw value.
' The fifth field goes through vehin and vehi(). Selecting an entry also decides whether bdel is
' enabled, and a conversion failure while parsing is reported only when lst raised the
' double-click.
Partial Public Class Vehiclesp
    Inherits System.Windows.Forms.Form

    Friend WithEvents result As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents xcord As System.Windows.Forms.TextBox
    Friend WithEvents ycord As System.Windows.Forms.TextBox
    Friend WithEvents zcord As System.Windows.Forms.TextBox
    Friend WithEvents prim As System.Windows.Forms.TextBox
    Friend WithEvents secon As System.Windows.Forms.TextBox
    Friend WithEvents alarm As System.Windows.Forms.TextBox
    Friend WithEvents door As System.Windows.Forms.TextBox
    Friend WithEvents roat As System.Windows.Forms.ComboBox
    Friend WithEvents roatxt As System.Windows.Forms.TextBox
    Friend WithEvents lst As System.Windows.Forms.ListBox
    Friend WithEvents bdel As System.Windows.Forms.Button

    ''' <summary>
    ''' Holds the fifth field. Assigning text to this Integer converts it, so a value that isn't a
    ''' number throws at that point.
    ''' </summary>
    Dim vehin As Integer
    ''' <summary>
    ''' Kept as text. rotation() compares it with numbers, which converts it, so surrounding spaces
    ''' such as " 90" still match.
    ''' </summary>
    Dim rot As String
    ''' <summary>
    ''' For 0, 90, 180 and 270, exactly one of the four pictures is shown and roatxt is hidden. Any
    ''' other number, such as 45, hides all four pictures and puts the raw text in roatxt. A value
    ''' that isn't numeric throws during the comparison and reaches the caller's Catch.
    ''' </summary>
    Sub rotation()
        If rot = 0 Then
            roat.SelectedItem = "0"
            PictureBox1.Visible = True
            PictureBox2.Visible = False
            PictureBox3.Visible = False
            PictureBox4.Visible = False
            roatxt.Visible = False
        ElseIf rot = 90 Then
            roat.SelectedItem = "90"
            PictureBox1.Visible = False
            PictureBox2.Visible = True
            PictureBox3.Visible = False
            PictureBox4.Visible = False
            roatxt.Visible = False
        ElseIf rot = 180 Then
            roat.SelectedItem = "180"
            PictureBox1.Visible = False
            PictureBox2.Visible = False
            PictureBox3.Visible = True
            PictureBox4.Visible = False
            roatxt.Visible = False
        ElseIf rot = 270 Then
            roat.SelectedItem = "270"
            PictureBox1.Visible = False
            PictureBox2.Visible = False
            PictureBox3.Visible = False
            PictureBox4.Visible = True
            roatxt.Visible = False
        Else
            ' No entry is selected for an unmatched value, so the combo box shows a caption
            ' instead.
            roat.Text = "Rotation"
            PictureBox1.Visible = False
            PictureBox2.Visible = False
            PictureBox3.Visible = False
            PictureBox4.Visible = False
            roatxt.Visible = True
            roatxt.Text = rot
        End If
    End Sub

    Private Sub lst_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lst.DoubleClick
        ' A line taken out by Edit lives only in result until OK, so it is not overwritten.
        If Button7.Text = "OK" Then Exit Sub
        Try
            ' A field is assigned only when a comma ends it, so text after the last comma is never
            ' read. A line with fewer commas leaves the later boxes holding their previous values.
            result.Text = lst.SelectedItem
            Dim i As Integer
            Dim commas, j As Integer
            Dim l As Integer
            Dim vLen As Integer = Len(result.Text)
            For i = 1 To vLen
                Dim ch As String = Mid(result.Text, i, 1)
                If ch = "," Then
                    ' commas counts the commas seen so far, and j is the 1-based start of the
                    ' current field. Example: "12,34," gives xcord "12" at i=3, then j=4, l=6-4=2
                    ' and ycord "34".
                    If commas = 0 Then
                        ' Unlike the other fields, xcord is not trimmed.
                        xcord.Text = Mid(result.Text, 1, i - 1)
                        j = i + 1
                        commas = commas + 1
                    ElseIf commas = 1 Then
                        l = i - j
                        ycord.Text = Mid(result.Text, j, l)
                        ycord.Text = ycord.Text.Trim()
                        j = i + 1
                        commas = commas + 1
                    ElseIf commas = 2 Then
                        l = i - j
                        zcord.Text = Mid(result.Text, j, l)
                        zcord.Text = zcord.Text.Trim()
                        j = i + 1
                        commas = commas + 1
                    ElseIf commas = 3 Then
                        l = i - j
                        ' rot keeps the raw, untrimmed text. rotation() reads it, so it must be set
                        ' before that call.
                        rot = Mid(result.Text, j, l)
                        rotation()
                        j = i + 1
                        commas = commas + 1
                    ElseIf commas = 4 Then
                        l = i - j
                        ' Fields before this one are already on screen if the conversion throws.
                        vehin = Mid(result.Text, j, l)
                        vehi()
                        j = i + 1
                        commas = commas + 1
                    ElseIf commas = 5 Then
                        l = i - j
                        prim.Text = Mid(result.Text, j, l)
                        prim.Text = prim.Text.Trim()
                        j = i + 1
                        commas = commas + 1
                    ElseIf commas = 6 Then
                        l = i - j
                        secon.Text = Mid(result.Text, j, l)
                        secon.Text = secon.Text.Trim()
                        j = i + 1
                        commas = commas + 1
                    ElseIf commas = 7 Then
                        ' The eighth field, between the seventh and eighth commas, is passed over
                        ' without being read.
                        j = i + 1
                        commas = commas + 1
                    ElseIf commas = 8 Then
                        l = i - j
                        alarm.Text = Mid(result.Text, j, l)
                        alarm.Text = alarm.Text.Trim()
                        j = i + 1
                        commas = commas + 1
                    ElseIf commas = 9 Then
                        l = i - j
                        door.Text = Mid(result.Text, j, l)
                        door.Text = door.Text.Trim()
                        j = i + 1
                        commas = commas + 1
                    End If
                End If
            Next i
        Catch When sender Is lst
            ' Edit, the other caller, reports a model code that isn't a number in its own Catch.
            MsgBox("IPL Contains some other characters like '#' or any.Please remove it then use.")
        End Try
    End Sub

    Private Sub lst_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lst.SelectedIndexChanged
        ' With nothing selected, SelectedItem is Nothing, and VB's string comparison treats
        ' Nothing as equal to "". So bdel is disabled both when there is no selection and when the
        ' selected entry is empty.
        If lst.SelectedItem = "" Then
            bdel.Enabled = False
        Else
            bdel.Enabled = True
        End If
    End Sub
End Class
