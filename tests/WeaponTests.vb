Public Class WeaponTests
    <Fact>
    Public Sub MakeAddLineAndExitWriteTheLineUnderPick()
        Run(Sub()
                Forms.iplmain.NewToolStripMenuItem.PerformClick()
                Dim w = Forms.weapon
                w.Show()
                w.id.SelectedItem = "AK47  "
                w.xcord.Text = "1.5"
                w.ycord.Text = "-2"
                w.zcord.Text = "3"
                w.Button1.PerformClick()
                Assert.Equal("26, 1.5, -2, 3", w.result.Text)
                w.Button7.PerformClick()
                Assert.Equal({"26, 1.5, -2, 3"}, w.lst.Items.Cast(Of String)())
                Assert.Equal("1 IPL line(s) added" & Environment.NewLine & "0 IPL line(s) edited", w.lblmsg.Text)
                w.Button2.PerformClick()
                Console.WriteLine("[" & Forms.iplmain.Text1.Text.Replace(vbCr, "<CR>").Replace(vbLf, "<LF>") & "]")
                Console.WriteLine(String.Join("|", Forms.iplmain.Text1.Lines))
            End Sub)
    End Sub
End Class
