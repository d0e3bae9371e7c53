Partial Public Class Vehiclesp
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The model codes in the order of the id list, the inverse of vehi().
    ''' </summary>
    Dim codes() As Integer = { _
        445, 602, 416, 592, 577, 485, 568, 429, 433, 511, 499, 459, 581, 424, 509, 536, 496, _
        504, 481, 422, 498, 609, 401, 575, 518, 402, 541, 482, 431, 438, 457, 527, 483, 548, _
        524, 415, 542, 589, 437, 472, 532, 480, 512, 578, 473, 593, 486, 406, 573, 507, 562, _
        585, 427, 419, 587, 462, 610, 490, 528, 521, 533, 407, 544, 565, 455, 530, 526, 463, _
        466, 604, 492, 474, 588, 434, 502, 503, 494, 523, 579, 425, 545, 520, 411, 546, 559, _
        493, 508, 571, 400, 595, 417, 403, 517, 410, 484, 487, 551, 500, 444, 556, 557, 418, _
        510, 572, 423, 414, 516, 553, 488, 582, 522, 467, 443, 470, 461, 404, 603, 600, 448, _
        596, 597, 598, 497, 599, 413, 430, 426, 436, 547, 471, 563, 489, 505, 594, 453, 479, _
        534, 432, 515, 442, 440, 476, 601, 475, 543, 605, 468, 495, 567, 447, 428, 405, 519, _
        460, 535, 606, 607, 458, 469, 452, 446, 580, 608, 439, 561, 409, 513, 560, 550, 506, _
        574, 566, 549, 514, 420, 576, 525, 531, 408, 450, 435, 584, 591, 454, 583, 451, 558, _
        611, 552, 540, 491, 412, 539, 478, 421, 586, 529, 555, 456, 554, 477}
    ''' <summary>
    ''' Both counters start at 0, and the only use this form makes of them is to pass them to
    ''' addline on each Button7 click. Nothing else here reads or sets them.
    ''' </summary>
    Dim nmbr, nmbre As Integer

    ''' <summary>
    ''' Builds "x, y, z, rotation, model code, primary colour, secondary colour, 1, alarm, door lock,
    ''' 0, 0". No vehicle chosen leaves result as it was.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The guard also stops codes(-1) from being evaluated further down, which would raise an
        ' IndexOutOfRangeException, because codes is indexed directly by the list position.
        If id.SelectedIndex = -1 Then Exit Sub
        ' SelectedItem is an Object and is converted to String here. With no rotation chosen it is
        ' Nothing, which concatenates as an empty string and leaves the fourth field blank.
        Dim r As String = roat.SelectedItem
        ' The visibility of roatxt is the only sign that Other was picked, since
        ' roat_SelectedIndexChanged shows it only for position 4. A typed value then replaces the
        ' list item, with its outer spaces trimmed.
        If roatxt.Visible = True Then r = roatxt.Text.Trim
        ' The text boxes go in untrimmed and unchecked, so an empty box gives an empty field
        ' between two commas. Example: x 10, y 20, z 5, rotation 90, list position 2, colours 3
        ' and 7, alarm 0 and door 1 give "10, 20, 5, 90, 416, 3, 7, 1, 0, 1, 0, 0", because
        ' codes(2) is 416.
        result.Text = xcord.Text & ", " & ycord.Text & ", " & zcord.Text & ", " & r & ", " & codes(id.SelectedIndex) & ", " & prim.Text & ", " & secon.Text & ", 1, " & alarm.Text & ", " & door.Text & ", 0, 0"
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Closing raises FormClosing, so this button also runs writeback on the list before the
        ' form goes away.
        Me.Close()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' ShowDialog is modal, so the next line runs only after color1 closes. Its DialogResult is
        ' not checked, so scol is copied whichever way the dialog was closed.
        color1.ShowDialog()
        prim.Text = color1.scol
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' The same color1 instance serves both colour buttons. The only difference from
        ' Button3_Click is that scol lands in the secondary colour box.
        color1.ShowDialog()
        secon.Text = color1.scol
    End Sub

    ''' <summary>
    ''' 0, 90, 180 and 270 show their picture, and Other shows roatxt for a typed rotation.
    ''' </summary>
    Private Sub roat_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles roat.SelectedIndexChanged
        ' Each control's visibility comes from a single comparison. For positions 0 to 4 exactly
        ' one of the five controls is shown and the rest are hidden, and with no selection (-1)
        ' all five are hidden.
        PictureBox1.Visible = roat.SelectedIndex = 0
        PictureBox2.Visible = roat.SelectedIndex = 1
        PictureBox3.Visible = roat.SelectedIndex = 2
        PictureBox4.Visible = roat.SelectedIndex = 3
        ' Hiding roatxt does not clear it, so a typed rotation stays in the box and is used again
        ' if Other is chosen later.
        roatxt.Visible = roat.SelectedIndex = 4
    End Sub

    Private Sub xcord_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles xcord.KeyPress, ycord.KeyPress, zcord.KeyPress, roatxt.KeyPress, prim.KeyPress, secon.KeyPress, alarm.KeyPress, door.KeyPress
        ' One handler serves all eight numeric text boxes. sender tells numbersonly which box the
        ' key was pressed in, and e is passed so it can act on that key.
        numbersonly(sender, e)
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Only result is passed, not the individual fields. Field changes therefore reach addline
        ' only after Button1_Click has rebuilt result from them.
        addline(result, Button7, bedit, lst, lblmsg, nmbr, nmbre)
    End Sub

    Private Sub Vehiclesp_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' This runs on every close, including through Button2, and uses the same "cars" first
        ' argument that Retr_Click passes to retrieve.
        writeback("cars", lst, Button7, result)
    End Sub

    Private Sub Vehiclesp_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Retrieve is offered only while iplmain.MenuItem7 is enabled.
        If iplmain.MenuItem7.Enabled = True Then
            ' Nothing here disables Retr, so when the menu item is off the button keeps the
            ' Enabled value it had when the form loaded.
            Retr.Enabled = True
        End If
    End Sub

    Private Sub Retr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Retr.Click
        ' The list, the edit button and Retr itself are passed along with "cars", the same first
        ' argument writeback gets when the form closes.
        retrieve("cars", lst, bedit, Retr)
    End Sub

    Private Sub bedit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bedit.Click
        ' The double-click reads the line into the fields. A model code that is not a number
        ' reaches the Catch, and the line stays in the list.
        Try
            ' lst_DoubleClick is called directly with this click's sender and e, so it runs as if
            ' the list had been double-clicked. When no entry is selected, or the entry is empty,
            ' the comparison with "" is equal and the reload is skipped.
            If lst.SelectedItem <> "" Then lst_DoubleClick(sender, e)
            ' editline runs whether or not the reload happened. When the reload did happen, the
            ' fields already hold the line's values before editline is called.
            editline(lst, bedit, Button7)
        Catch
            ' The bare Catch takes any exception from either call, so this one message appears
            ' whatever the actual cause was.
            MsgBox("IPL Contains some other characters like '#' or any.Please remove it then use.")
        End Try
    End Sub

    Private Sub bdel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bdel.Click
        ' Only lst is passed, so result and the entry fields are left as they are when a line is
        ' deleted.
        deleteline(lst)
    End Sub

    ''' <summary>
    ''' Selects the list entry for the model code held in vehin, which has to be set before this
    ''' runs. The code is not used as an index. Each code has one fixed position, so the list must
    ''' keep exactly the order these branches assume.
    ''' </summary>
    Sub vehi()

        ' There is no Else branch. A code with no branch here, whether outside 400 to 611 or a gap
        ' inside that range, leaves the current selection as it was and does not clear it. Callers
        ' cannot tell from this method whether a match was found.
        If vehin = 445 Then
            ' vehin is read here but never changed. The chain compares it against each code in
            ' turn, so a code near the bottom such as 477 needs 201 comparisons before it matches.
            id.SelectedIndex = 0
        ElseIf vehin = 602 Then
            ' The indices go up by one per branch, in branch order, so reading down the chain
            ' gives the list from top to bottom. For example, 445 is the first entry and 602 is
            ' the second.
            id.SelectedIndex = 1
        ElseIf vehin = 416 Then
            ' A round trip: vehin 416 fails the first two tests and sets index 2, and codes(2) is
            ' 416, so Button1_Click later writes the same code back.
            id.SelectedIndex = 2
        ElseIf vehin = 592 Then
            id.SelectedIndex = 3
        ElseIf vehin = 577 Then
            id.SelectedIndex = 4
        ElseIf vehin = 485 Then
            id.SelectedIndex = 5
        ElseIf vehin = 568 Then
            id.SelectedIndex = 6
        ElseIf vehin = 429 Then
            id.SelectedIndex = 7
        ElseIf vehin = 433 Then
            id.SelectedIndex = 8
        ElseIf vehin = 511 Then
            id.SelectedIndex = 9
        ElseIf vehin = 499 Then
            id.SelectedIndex = 10
        ElseIf vehin = 459 Then
            id.SelectedIndex = 11
        ElseIf vehin = 581 Then
            id.SelectedIndex = 12
        ElseIf vehin = 424 Then
            id.SelectedIndex = 13
        ElseIf vehin = 509 Then
            id.SelectedIndex = 14
        ElseIf vehin = 536 Then
            id.SelectedIndex = 15
        ElseIf vehin = 496 Then
            id.SelectedIndex = 16
        ElseIf vehin = 504 Then
            id.SelectedIndex = 17
        ElseIf vehin = 481 Then
            id.SelectedIndex = 18
        ElseIf vehin = 422 Then
            id.SelectedIndex = 19
        ElseIf vehin = 498 Then
            id.SelectedIndex = 20
        ElseIf vehin = 609 Then
            id.SelectedIndex = 21
        ElseIf vehin = 401 Then
            id.SelectedIndex = 22
        ElseIf vehin = 575 Then
            id.SelectedIndex = 23
        ElseIf vehin = 518 Then
            id.SelectedIndex = 24
        ElseIf vehin = 402 Then
            id.SelectedIndex = 25
        ElseIf vehin = 541 Then
            id.SelectedIndex = 26
        ElseIf vehin = 482 Then
            id.SelectedIndex = 27
        ElseIf vehin = 431 Then
            id.SelectedIndex = 28
        ElseIf vehin = 438 Then
            id.SelectedIndex = 29
        ElseIf vehin = 457 Then
            id.SelectedIndex = 30
        ElseIf vehin = 527 Then
            id.SelectedIndex = 31
        ElseIf vehin = 483 Then
            id.SelectedIndex = 32
        ElseIf vehin = 548 Then
            id.SelectedIndex = 33
        ElseIf vehin = 524 Then
            id.SelectedIndex = 34
        ElseIf vehin = 415 Then
            id.SelectedIndex = 35
        ElseIf vehin = 542 Then
            id.SelectedIndex = 36
        ElseIf vehin = 589 Then
            id.SelectedIndex = 37
        ElseIf vehin = 437 Then
            id.SelectedIndex = 38
        ElseIf vehin = 472 Then
            id.SelectedIndex = 39
        ElseIf vehin = 532 Then
            id.SelectedIndex = 40
        ElseIf vehin = 480 Then
            id.SelectedIndex = 41
        ElseIf vehin = 512 Then
            id.SelectedIndex = 42
        ElseIf vehin = 578 Then
            id.SelectedIndex = 43
        ElseIf vehin = 473 Then
            id.SelectedIndex = 44
        ElseIf vehin = 593 Then
            id.SelectedIndex = 45
        ElseIf vehin = 486 Then
            id.SelectedIndex = 46
        ElseIf vehin = 406 Then
            ' The position cannot be worked out from the code's value. Here 406 lands at 47, while
            ' its neighbour 407 lands at 61 further down.
            id.SelectedIndex = 47
        ElseIf vehin = 573 Then
            id.SelectedIndex = 48
        ElseIf vehin = 507 Then
            id.SelectedIndex = 49
        ElseIf vehin = 562 Then
            id.SelectedIndex = 50
        ElseIf vehin = 585 Then
            id.SelectedIndex = 51
        ElseIf vehin = 427 Then
            id.SelectedIndex = 52
        ElseIf vehin = 419 Then
            id.SelectedIndex = 53
        ElseIf vehin = 587 Then
            id.SelectedIndex = 54
        ElseIf vehin = 462 Then
            id.SelectedIndex = 55
        ElseIf vehin = 610 Then
            id.SelectedIndex = 56
        ElseIf vehin = 490 Then
            id.SelectedIndex = 57
        ElseIf vehin = 528 Then
            id.SelectedIndex = 58
        ElseIf vehin = 521 Then
            id.SelectedIndex = 59
        ElseIf vehin = 533 Then
            id.SelectedIndex = 60
        ElseIf vehin = 407 Then
            id.SelectedIndex = 61
        ElseIf vehin = 544 Then
            id.SelectedIndex = 62
        ElseIf vehin = 565 Then
            id.SelectedIndex = 63
        ElseIf vehin = 455 Then
            id.SelectedIndex = 64
        ElseIf vehin = 530 Then
            id.SelectedIndex = 65
        ElseIf vehin = 526 Then
            id.SelectedIndex = 66
        ElseIf vehin = 463 Then
            id.SelectedIndex = 67
        ElseIf vehin = 466 Then
            id.SelectedIndex = 68
        ElseIf vehin = 604 Then
            id.SelectedIndex = 69
        ElseIf vehin = 492 Then
            id.SelectedIndex = 70
        ElseIf vehin = 474 Then
            id.SelectedIndex = 71
        ElseIf vehin = 588 Then
            id.SelectedIndex = 72
        ElseIf vehin = 434 Then
            id.SelectedIndex = 73
        ElseIf vehin = 502 Then
            id.SelectedIndex = 74
        ElseIf vehin = 503 Then
            id.SelectedIndex = 75
        ElseIf vehin = 494 Then
            id.SelectedIndex = 76
        ElseIf vehin = 523 Then
            id.SelectedIndex = 77
        ElseIf vehin = 579 Then
            id.SelectedIndex = 78
        ElseIf vehin = 425 Then
            id.SelectedIndex = 79
        ElseIf vehin = 545 Then
            id.SelectedIndex = 80
        ElseIf vehin = 520 Then
            id.SelectedIndex = 81
        ElseIf vehin = 411 Then
            id.SelectedIndex = 82
        ElseIf vehin = 546 Then
            id.SelectedIndex = 83
        ElseIf vehin = 559 Then
            id.SelectedIndex = 84
        ElseIf vehin = 493 Then
            id.SelectedIndex = 85
        ElseIf vehin = 508 Then
            id.SelectedIndex = 86
        ElseIf vehin = 571 Then
            id.SelectedIndex = 87
        ElseIf vehin = 400 Then
            ' 400, the smallest code, sits at index 88, and codes(88) is 400. A code moved here
            ' must also move in codes, or the list selection and the code written by Button1_Click
            ' would disagree.
            id.SelectedIndex = 88
        ElseIf vehin = 595 Then
            id.SelectedIndex = 89
        ElseIf vehin = 417 Then
            id.SelectedIndex = 90
        ElseIf vehin = 403 Then
            id.SelectedIndex = 91
        ElseIf vehin = 517 Then
            id.SelectedIndex = 92
        ElseIf vehin = 410 Then
            id.SelectedIndex = 93
        ElseIf vehin = 484 Then
            id.SelectedIndex = 94
        ElseIf vehin = 487 Then
            id.SelectedIndex = 95
        ElseIf vehin = 551 Then
            id.SelectedIndex = 96
        ElseIf vehin = 500 Then
            id.SelectedIndex = 97
        ElseIf vehin = 444 Then
            id.SelectedIndex = 98
        ElseIf vehin = 556 Then
            id.SelectedIndex = 99
        ElseIf vehin = 557 Then
            id.SelectedIndex = 100
        ElseIf vehin = 418 Then
            id.SelectedIndex = 101
        ElseIf vehin = 510 Then
            id.SelectedIndex = 102
        ElseIf vehin = 572 Then
            id.SelectedIndex = 103
        ElseIf vehin = 423 Then
            id.SelectedIndex = 104
        ElseIf vehin = 414 Then
            id.SelectedIndex = 105
        ElseIf vehin = 516 Then
            id.SelectedIndex = 106
        ElseIf vehin = 553 Then
            id.SelectedIndex = 107
        ElseIf vehin = 488 Then
            id.SelectedIndex = 108
        ElseIf vehin = 582 Then
            id.SelectedIndex = 109
        ElseIf vehin = 522 Then
            id.SelectedIndex = 110
        ElseIf vehin = 467 Then
            ' Only id is changed by any branch. The position, rotation and colour fields and
            ' result are left for the caller to fill.
            id.SelectedIndex = 111
        ElseIf vehin = 443 Then
            id.SelectedIndex = 112
        ElseIf vehin = 470 Then
            id.SelectedIndex = 113
        ElseIf vehin = 461 Then
            id.SelectedIndex = 114
        ElseIf vehin = 404 Then
            id.SelectedIndex = 115
        ElseIf vehin = 603 Then
            id.SelectedIndex = 116
        ElseIf vehin = 600 Then
            id.SelectedIndex = 117
        ElseIf vehin = 448 Then
            id.SelectedIndex = 118
        ElseIf vehin = 596 Then
            ' If a code were ever listed in two branches, the first would win, and the later index
            ' could never be reached through this method.
            id.SelectedIndex = 119
        ElseIf vehin = 597 Then
            id.SelectedIndex = 120
        ElseIf vehin = 598 Then
            id.SelectedIndex = 121
        ElseIf vehin = 497 Then
            id.SelectedIndex = 122
        ElseIf vehin = 599 Then
            id.SelectedIndex = 123
        ElseIf vehin = 413 Then
            id.SelectedIndex = 124
        ElseIf vehin = 430 Then
            id.SelectedIndex = 125
        ElseIf vehin = 426 Then
            id.SelectedIndex = 126
        ElseIf vehin = 436 Then
            id.SelectedIndex = 127
        ElseIf vehin = 547 Then
            id.SelectedIndex = 128
        ElseIf vehin = 471 Then
            id.SelectedIndex = 129
        ElseIf vehin = 563 Then
            id.SelectedIndex = 130
        ElseIf vehin = 489 Then
            id.SelectedIndex = 131
        ElseIf vehin = 505 Then
            id.SelectedIndex = 132
        ElseIf vehin = 594 Then
            id.SelectedIndex = 133
        ElseIf vehin = 453 Then
            id.SelectedIndex = 134
        ElseIf vehin = 479 Then
            id.SelectedIndex = 135
        ElseIf vehin = 534 Then
            id.SelectedIndex = 136
        ElseIf vehin = 432 Then
            id.SelectedIndex = 137
        ElseIf vehin = 515 Then
            id.SelectedIndex = 138
        ElseIf vehin = 442 Then
            id.SelectedIndex = 139
        ElseIf vehin = 440 Then
            id.SelectedIndex = 140
        ElseIf vehin = 476 Then
            id.SelectedIndex = 141
        ElseIf vehin = 601 Then
            id.SelectedIndex = 142
        ElseIf vehin = 475 Then
            id.SelectedIndex = 143
        ElseIf vehin = 543 Then
            id.SelectedIndex = 144
        ElseIf vehin = 605 Then
            id.SelectedIndex = 145
        ElseIf vehin = 468 Then
            id.SelectedIndex = 146
        ElseIf vehin = 495 Then
            id.SelectedIndex = 147
        ElseIf vehin = 567 Then
            id.SelectedIndex = 148
        ElseIf vehin = 447 Then
            ' Assigning a SelectedIndex at or past the list's item count raises
            ' ArgumentOutOfRangeException. A shorter list would make this method throw for codes
            ' whose branches point past its end.
            id.SelectedIndex = 149
        ElseIf vehin = 428 Then
            id.SelectedIndex = 150
        ElseIf vehin = 405 Then
            id.SelectedIndex = 151
        ElseIf vehin = 519 Then
            id.SelectedIndex = 152
        ElseIf vehin = 460 Then
            id.SelectedIndex = 153
        ElseIf vehin = 535 Then
            id.SelectedIndex = 154
        ElseIf vehin = 606 Then
            id.SelectedIndex = 155
        ElseIf vehin = 607 Then
            id.SelectedIndex = 156
        ElseIf vehin = 458 Then
            id.SelectedIndex = 157
        ElseIf vehin = 469 Then
            id.SelectedIndex = 158
        ElseIf vehin = 452 Then
            id.SelectedIndex = 159
        ElseIf vehin = 446 Then
            id.SelectedIndex = 160
        ElseIf vehin = 580 Then
            id.SelectedIndex = 161
        ElseIf vehin = 608 Then
            id.SelectedIndex = 162
        ElseIf vehin = 439 Then
            id.SelectedIndex = 163
        ElseIf vehin = 561 Then
            id.SelectedIndex = 164
        ElseIf vehin = 409 Then
            id.SelectedIndex = 165
        ElseIf vehin = 513 Then
            id.SelectedIndex = 166
        ElseIf vehin = 560 Then
            id.SelectedIndex = 167
        ElseIf vehin = 550 Then
            id.SelectedIndex = 168
        ElseIf vehin = 506 Then
            id.SelectedIndex = 169
        ElseIf vehin = 574 Then
            id.SelectedIndex = 170
        ElseIf vehin = 566 Then
            id.SelectedIndex = 171
        ElseIf vehin = 549 Then
            id.SelectedIndex = 172
        ElseIf vehin = 514 Then
            id.SelectedIndex = 173
        ElseIf vehin = 420 Then
            id.SelectedIndex = 174
        ElseIf vehin = 576 Then
            id.SelectedIndex = 175
        ElseIf vehin = 525 Then
            id.SelectedIndex = 176
        ElseIf vehin = 531 Then
            id.SelectedIndex = 177
        ElseIf vehin = 408 Then
            id.SelectedIndex = 178
        ElseIf vehin = 450 Then
            id.SelectedIndex = 179
        ElseIf vehin = 435 Then
            id.SelectedIndex = 180
        ElseIf vehin = 584 Then
            id.SelectedIndex = 181
        ElseIf vehin = 591 Then
            id.SelectedIndex = 182
        ElseIf vehin = 454 Then
            id.SelectedIndex = 183
        ElseIf vehin = 583 Then
            id.SelectedIndex = 184
        ElseIf vehin = 451 Then
            id.SelectedIndex = 185
        ElseIf vehin = 558 Then
            id.SelectedIndex = 186
        ElseIf vehin = 611 Then
            ' 611, the largest code, is at index 187 rather than at the end of the list.
            ' codes(187) holds 611, so the array agrees.
            id.SelectedIndex = 187
        ElseIf vehin = 552 Then
            id.SelectedIndex = 188
        ElseIf vehin = 540 Then
            id.SelectedIndex = 189
        ElseIf vehin = 491 Then
            id.SelectedIndex = 190
        ElseIf vehin = 412 Then
            id.SelectedIndex = 191
        ElseIf vehin = 539 Then
            id.SelectedIndex = 192
        ElseIf vehin = 478 Then
            id.SelectedIndex = 193
        ElseIf vehin = 421 Then
            id.SelectedIndex = 194
        ElseIf vehin = 586 Then
            id.SelectedIndex = 195
        ElseIf vehin = 529 Then
            id.SelectedIndex = 196
        ElseIf vehin = 555 Then
            id.SelectedIndex = 197
        ElseIf vehin = 456 Then
            id.SelectedIndex = 198
        ElseIf vehin = 554 Then
            ' 554 is the second-to-last assigned position, and codes(199) is 554. Only the branch
            ' for 477 follows it.
            id.SelectedIndex = 199
        ElseIf vehin = 477 Then
            ' Index 200 is the highest one assigned, so the list needs at least 201 entries for
            ' every branch to point at a real item. A model appended to the end of the list takes
            ' index 201 and needs its own branch here, or selecting its code will do nothing.
            id.SelectedIndex = 200
        End If

    End Sub

End Class
