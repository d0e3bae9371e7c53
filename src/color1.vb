' Modal picker that hands back a choice through the string field scol. Each numbered button writes
' its own number, from 0 to 126, as text. Each of the four coloured buttons writes "-1". Every
' handler then hides the form, so the caller's ShowDialog returns and the caller can read scol. A
' timer rotates which one of the four coloured buttons is shown. VisibleChanged re-enables the
' open forms once the form hides, so a caller shows this form with ShowDialog and reads scol only
' after it returns.
Partial Public Class color1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The four coloured buttons all write the same value when clicked. Which one is showing
    ''' therefore changes only where the user must click, never what scol receives.
    ''' </summary>
    Friend WithEvents red As System.Windows.Forms.Button
    Friend WithEvents pink As System.Windows.Forms.Button
    Friend WithEvents yellow As System.Windows.Forms.Button
    Friend WithEvents blue As System.Windows.Forms.Button

    ''' <summary>
    ''' The colour last chosen, read by the Vehicles Placer after ShowDialog returns.
    ''' </summary>
    Friend scol As String

    ''' <summary>
    ''' Advances the rotation one step: red to blue, blue to yellow, yellow to pink, and pink back
    ''' to red, so four ticks return to the starting button. If none of the four is visible, no
    ''' branch matches and the rotation stays stopped until something shows one again, as Load does.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Only the first true test acts, in the order red, blue, yellow, pink, and each branch
        ' sets all four flags. For example, with red and blue both visible, the red branch wins
        ' and afterwards only blue is shown.
        If red.Visible = True Then
            red.Visible = False
            blue.Visible = True
            yellow.Visible = False
            pink.Visible = False
        ElseIf blue.Visible = True Then
            red.Visible = False
            blue.Visible = False
            yellow.Visible = True
            pink.Visible = False
        ElseIf yellow.Visible = True Then
            red.Visible = False
            blue.Visible = False
            yellow.Visible = False
            pink.Visible = True
        ElseIf pink.Visible = True Then
            red.Visible = True
            blue.Visible = False
            yellow.Visible = False
            pink.Visible = False
        End If
    End Sub


    ''' <summary>
    ''' Load shows red and hides the other three cancel buttons, so the first tick finds red visible
    ''' and starts the cycle there. Every handler calls Hide rather than Close, so the same instance
    ''' is shown again; Mono raises Load at every ShowDialog, and each opening then starts at red.
    ''' </summary>
    Private Sub color1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Tracing from here, red is shown, then blue after one tick, yellow after two, pink after
        ' three and red again after four.
        red.Visible = True
        yellow.Visible = False
        blue.Visible = False
        pink.Visible = False
    End Sub

    ''' <summary>
    ''' Mono gives the other windows back only when a modal form closes, not when it hides as every
    ''' handler here does, so hiding gives them back.
    ''' </summary>
    Private Sub color1_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        ' VisibleChanged fires on showing as well as hiding. This test limits the work to hiding,
        ' so showing the dialog changes no form's Enabled flag.
        If Visible = False Then
            ' Every form in Application.OpenForms is enabled, not only the one that opened this
            ' dialog, so a form disabled for any other reason is enabled here as well.
            For Each f As Form In Application.OpenForms
                f.Enabled = True
            Next
        End If
    End Sub

    ''' <summary>
    ''' All four colour handlers write "-1", which lies outside the 0 to 126 produced by the
    ''' numbered buttons. A caller can therefore tell a colour click from any numbered choice by
    ''' that value alone.
    ''' </summary>
    Private Sub blue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles blue.Click
        scol = "-1"
        ' Hide, not Close, ends the modal wait: ShowDialog returns to its caller, while this
        ' instance stays available, with scol still set, for the next opening.
        Me.Hide()
    End Sub

    Private Sub pink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pink.Click
        scol = "-1"
        Me.Hide()
    End Sub

    Private Sub yellow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles yellow.Click
        scol = "-1"
        Me.Hide()
    End Sub

    Private Sub red_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles red.Click
        scol = "-1"
        Me.Hide()
    End Sub


    ''' <summary>
    ''' Each numbered handler writes the number in its button's name as a string: Button1 gives "1"
    ''' and Button0 gives "0". Because the value is text, comparing two choices as strings would put
    ''' "10" before "9", so a caller ordering them must convert first.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Nothing here resets scol. It holds Nothing until the first click, and afterwards the
        ' last value written, even across later openings, until another click replaces it.
        scol = "1"
        Me.Hide()
    End Sub

    Private Sub Button0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button0.Click
        scol = "0"
        Me.Hide()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        scol = "2"
        Me.Hide()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        scol = "5"
        Me.Hide()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        scol = "4"
        Me.Hide()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        scol = "3"
        Me.Hide()
    End Sub


    ''' <summary>
    ''' The handlers appear in no numeric order, so finding the one for a given value means
    ''' searching by name. What matters is that each button's string matches its own number and that
    ''' no two buttons share one.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        scol = "9"
        Me.Hide()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        scol = "8"
        Me.Hide()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        scol = "7"
        Me.Hide()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        scol = "6"
        Me.Hide()
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        scol = "10"
        Me.Hide()
    End Sub


    ''' <summary>
    ''' Values 11 to 19 follow the same pattern: Button17, for instance, leaves scol as "17", which
    ''' the caller sees once its ShowDialog returns.
    ''' </summary>
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        scol = "18"
        Me.Hide()
    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        scol = "17"
        Me.Hide()
    End Sub

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        scol = "19"
        Me.Hide()
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        scol = "16"
        Me.Hide()
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        scol = "15"
        Me.Hide()
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        scol = "14"
        Me.Hide()
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        scol = "13"
        Me.Hide()
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        scol = "12"
        Me.Hide()
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        scol = "11"
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Button28 and Button29 sit among the twenties. Their place in the class has no effect,
    ''' because each handler is bound to its button by its Handles clause alone.
    ''' </summary>
    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
        scol = "28"
        Me.Hide()
    End Sub

    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
        scol = "29"
        Me.Hide()
    End Sub

    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        scol = "22"
        Me.Hide()
    End Sub

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        scol = "21"
        Me.Hide()
    End Sub

    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        scol = "24"
        Me.Hide()
    End Sub

    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        scol = "25"
        Me.Hide()
    End Sub

    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        scol = "23"
        Me.Hide()
    End Sub

    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        scol = "20"
        Me.Hide()
    End Sub


    ''' <summary>
    ''' Button26 and Button27 complete the run from 20 to 29. A handler for a new button needs both
    ''' its Handles clause and the Hide call; without the Hide, a click would set scol but leave the
    ''' dialog open and the caller still waiting.
    ''' </summary>
    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        scol = "26"
        Me.Hide()
    End Sub

    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        scol = "27"
        Me.Hide()
    End Sub

    ''' <summary>
    ''' In the thirties, Button34 gives "34". As in every handler here, the string is assigned
    ''' whole, replacing rather than adding to any earlier choice.
    ''' </summary>
    Private Sub Button34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button34.Click
        scol = "34"
        Me.Hide()
    End Sub

    Private Sub Button33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button33.Click
        scol = "33"
        Me.Hide()
    End Sub

    Private Sub Button32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button32.Click
        scol = "32"
        Me.Hide()
    End Sub

    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click
        scol = "31"
        Me.Hide()
    End Sub

    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button30.Click
        scol = "30"
        Me.Hide()
    End Sub

    Private Sub Button39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button39.Click
        scol = "39"
        Me.Hide()
    End Sub

    Private Sub Button38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button38.Click
        scol = "38"
        Me.Hide()
    End Sub

    Private Sub Button37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button37.Click
        scol = "37"
        Me.Hide()
    End Sub

    Private Sub Button36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button36.Click
        scol = "36"
        Me.Hide()
    End Sub

    Private Sub Button35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button35.Click
        scol = "35"
        Me.Hide()
    End Sub


    ''' <summary>
    ''' The block from 40 to 59 holds twenty handlers in mixed order, and Button58 writes "58".
    ''' Compared as text, "58" would sort after "100" because the first characters are compared
    ''' first, '5' against '1'.
    ''' </summary>
    Private Sub Button58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button58.Click
        scol = "58"
        Me.Hide()
    End Sub

    Private Sub Button47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button47.Click
        scol = "47"
        Me.Hide()
    End Sub

    Private Sub Button57_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button57.Click
        scol = "57"
        Me.Hide()
    End Sub

    Private Sub Button50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button50.Click
        scol = "50"
        Me.Hide()
    End Sub

    Private Sub Button49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button49.Click
        scol = "49"
        Me.Hide()
    End Sub

    Private Sub Button59_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button59.Click
        scol = "59"
        Me.Hide()
    End Sub

    Private Sub Button54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button54.Click
        scol = "54"
        Me.Hide()
    End Sub

    Private Sub Button45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button45.Click
        scol = "45"
        Me.Hide()
    End Sub

    Private Sub Button56_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button56.Click
        scol = "56"
        Me.Hide()
    End Sub

    Private Sub Button41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button41.Click
        scol = "41"
        Me.Hide()
    End Sub

    Private Sub Button53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button53.Click
        scol = "53"
        Me.Hide()
    End Sub

    Private Sub Button44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button44.Click
        scol = "44"
        Me.Hide()
    End Sub

    Private Sub Button55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button55.Click
        scol = "55"
        Me.Hide()
    End Sub

    Private Sub Button48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button48.Click
        scol = "48"
        Me.Hide()
    End Sub

    Private Sub Button52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button52.Click
        scol = "52"
        Me.Hide()
    End Sub

    Private Sub Button51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button51.Click
        scol = "51"
        Me.Hide()
    End Sub

    Private Sub Button46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button46.Click
        scol = "46"
        Me.Hide()
    End Sub

    Private Sub Button43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button43.Click
        scol = "43"
        Me.Hide()
    End Sub

    Private Sub Button40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button40.Click
        scol = "40"
        Me.Hide()
    End Sub

    Private Sub Button42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button42.Click
        scol = "42"
        Me.Hide()
    End Sub

    ''' <summary>
    ''' In the sixties, Button67 writes "67". Like every numbered handler, it leaves the colour
    ''' buttons alone; only Load and the timer change their visibility.
    ''' </summary>
    Private Sub Button67_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button67.Click
        scol = "67"
        Me.Hide()
    End Sub

    Private Sub Button66_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button66.Click
        scol = "66"
        Me.Hide()
    End Sub

    Private Sub Button60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button60.Click
        scol = "60"
        Me.Hide()
    End Sub

    Private Sub Button61_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button61.Click
        scol = "61"
        Me.Hide()
    End Sub

    Private Sub Button64_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button64.Click
        scol = "64"
        Me.Hide()
    End Sub

    Private Sub Button63_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button63.Click
        scol = "63"
        Me.Hide()
    End Sub

    Private Sub Button62_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button62.Click
        scol = "62"
        Me.Hide()
    End Sub


    Private Sub Button68_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button68.Click
        scol = "68"
        Me.Hide()
    End Sub

    Private Sub Button65_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button65.Click
        scol = "65"
        Me.Hide()
    End Sub

    Private Sub Button69_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button69.Click
        scol = "69"
        Me.Hide()
    End Sub

    ''' <summary>
    ''' In the seventies, Button78 writes "78". No handler here sets DialogResult, so the caller
    ''' learns the choice only through scol.
    ''' </summary>
    Private Sub Button78_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button78.Click
        scol = "78"
        Me.Hide()
    End Sub

    Private Sub Button71_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button71.Click
        scol = "71"
        Me.Hide()
    End Sub

    Private Sub Button79_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button79.Click
        scol = "79"
        Me.Hide()
    End Sub

    Private Sub Button70_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button70.Click
        scol = "70"
        Me.Hide()
    End Sub

    Private Sub Button73_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button73.Click
        scol = "73"
        Me.Hide()
    End Sub

    Private Sub Button74_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button74.Click
        scol = "74"
        Me.Hide()
    End Sub

    Private Sub Button77_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button77.Click
        scol = "77"
        Me.Hide()
    End Sub

    Private Sub Button75_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button75.Click
        scol = "75"
        Me.Hide()
    End Sub

    Private Sub Button76_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button76.Click
        scol = "76"
        Me.Hide()
    End Sub

    Private Sub Button72_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button72.Click
        scol = "72"
        Me.Hide()
    End Sub

    ''' <summary>
    ''' In the eighties, Button85 writes "85". Because every handler hides the form, the first click
    ''' ends the opening and the caller sees that button's value.
    ''' </summary>
    Private Sub Button85_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button85.Click
        scol = "85"
        Me.Hide()
    End Sub

    Private Sub Button82_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button82.Click
        scol = "82"
        Me.Hide()
    End Sub

    Private Sub Button87_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button87.Click
        scol = "87"
        Me.Hide()
    End Sub

    Private Sub Button80_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button80.Click
        scol = "80"
        Me.Hide()
    End Sub

    Private Sub Button88_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button88.Click
        scol = "88"
        Me.Hide()
    End Sub

    Private Sub Button83_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button83.Click
        scol = "83"
        Me.Hide()
    End Sub

    Private Sub Button89_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button89.Click
        scol = "89"
        Me.Hide()
    End Sub

    Private Sub Button86_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button86.Click
        scol = "86"
        Me.Hide()
    End Sub

    Private Sub Button84_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button84.Click
        scol = "84"
        Me.Hide()
    End Sub

    Private Sub Button81_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button81.Click
        scol = "81"
        Me.Hide()
    End Sub

    ''' <summary>
    ''' The nineties are written in numeric order: Button90 through Button99 give "90" through "99".
    ''' </summary>
    Private Sub Button90_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button90.Click
        scol = "90"
        Me.Hide()
    End Sub

    Private Sub Button91_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button91.Click
        scol = "91"
        Me.Hide()
    End Sub

    Private Sub Button92_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button92.Click
        scol = "92"
        Me.Hide()
    End Sub

    Private Sub Button93_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button93.Click
        scol = "93"
        Me.Hide()
    End Sub

    Private Sub Button94_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button94.Click
        scol = "94"
        Me.Hide()
    End Sub

    Private Sub Button95_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button95.Click
        scol = "95"
        Me.Hide()
    End Sub

    Private Sub Button96_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button96.Click
        scol = "96"
        Me.Hide()
    End Sub

    Private Sub Button97_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button97.Click
        scol = "97"
        Me.Hide()
    End Sub

    Private Sub Button98_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button98.Click
        scol = "98"
        Me.Hide()
    End Sub

    Private Sub Button99_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button99.Click
        scol = "99"
        Me.Hide()
    End Sub

    ''' <summary>
    ''' From 100 upward the values have three digits: Button109 writes "109", and a conversion such
    ''' as Integer.Parse turns it into 109.
    ''' </summary>
    Private Sub Button109_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button109.Click
        scol = "109"
        Me.Hide()
    End Sub

    Private Sub Button102_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button102.Click
        scol = "102"
        Me.Hide()
    End Sub

    Private Sub Button106_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button106.Click
        scol = "106"
        Me.Hide()
    End Sub

    Private Sub Button101_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button101.Click
        scol = "101"
        Me.Hide()
    End Sub

    Private Sub Button107_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button107.Click
        scol = "107"
        Me.Hide()
    End Sub

    Private Sub Button103_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button103.Click
        scol = "103"
        Me.Hide()
    End Sub

    Private Sub Button100_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button100.Click
        scol = "100"
        Me.Hide()
    End Sub

    Private Sub Button105_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button105.Click
        scol = "105"
        Me.Hide()
    End Sub

    Private Sub Button104_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button104.Click
        scol = "104"
        Me.Hide()
    End Sub

    Private Sub Button108_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button108.Click
        scol = "108"
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Values 110 to 119 are again in mixed order: Button114 writes "114", Button110 writes "110"
    ''' and so on, each matching its own name.
    ''' </summary>
    Private Sub Button114_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button114.Click
        scol = "114"
        Me.Hide()
    End Sub

    Private Sub Button112_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button112.Click
        scol = "112"
        Me.Hide()
    End Sub

    Private Sub Button117_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button117.Click
        scol = "117"
        Me.Hide()
    End Sub

    Private Sub Button119_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button119.Click
        scol = "119"
        Me.Hide()
    End Sub

    Private Sub Button116_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button116.Click
        scol = "116"
        Me.Hide()
    End Sub

    Private Sub Button111_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button111.Click
        scol = "111"
        Me.Hide()
    End Sub

    Private Sub Button118_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button118.Click
        scol = "118"
        Me.Hide()
    End Sub

    Private Sub Button115_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button115.Click
        scol = "115"
        Me.Hide()
    End Sub

    Private Sub Button113_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button113.Click
        scol = "113"
        Me.Hide()
    End Sub

    Private Sub Button110_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button110.Click
        scol = "110"
        Me.Hide()
    End Sub

    ''' <summary>
    ''' The last run covers 120 to 126, and Button126 writes "126", the largest value any handler
    ''' here produces. A caller can thus receive "-1", "0" through "126", or Nothing before any
    ''' click.
    ''' </summary>
    Private Sub Button126_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button126.Click
        scol = "126"
        Me.Hide()
    End Sub

    Private Sub Button123_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button123.Click
        scol = "123"
        Me.Hide()
    End Sub

    Private Sub Button121_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button121.Click
        scol = "121"
        Me.Hide()
    End Sub

    Private Sub Button120_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button120.Click
        scol = "120"
        Me.Hide()
    End Sub

    Private Sub Button124_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button124.Click
        scol = "124"
        Me.Hide()
    End Sub

    Private Sub Button125_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button125.Click
        scol = "125"
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Like the others, Button122 writes its number, "122", and hides the form, which returns
    ''' control to the ShowDialog caller.
    ''' </summary>
    Private Sub Button122_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button122.Click
        scol = "122"
        Me.Hide()
    End Sub
End Class
