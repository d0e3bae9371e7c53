''' <summary>
''' Drives the colour palette form: it opens with only the red button visible, each timer tick
''' passes visibility on through blue, yellow and pink and back to red, and a numbered button stores
''' its number in scol and hides the palette. Ticks come from calling OnTick directly, so no test
''' waits on real time.
''' </summary>
Public Class PaletteTests
    <Fact>
    Public Sub ATickMovesTheFlashingButtonOn()
        Run(Sub()
                Dim c = Forms.color1
                c.Show()
                Assert.Equal({True, False, False, False}, {c.red.Visible, c.blue.Visible, c.yellow.Visible, c.pink.Visible})
                ' One tick moves the visible button from red to blue, and three more complete the
                ' cycle of four back to red.
                Raise(c.Timer1, "OnTick", EventArgs.Empty)
                Assert.Equal({False, True, False, False}, {c.red.Visible, c.blue.Visible, c.yellow.Visible, c.pink.Visible})
                Raise(c.Timer1, "OnTick", EventArgs.Empty)
                Raise(c.Timer1, "OnTick", EventArgs.Empty)
                Raise(c.Timer1, "OnTick", EventArgs.Empty)
                Assert.True(c.red.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub AButtonInTheNinetiesGivesItsNumberAndHidesThePalette()
        Run(Sub()
                Dim c = Forms.color1
                c.Show()
                c.Button94.PerformClick()
                Assert.Equal("94", c.scol)
                Assert.False(c.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub OpeningAgainShowsOneFlashingButton()
        Run(Sub()
                Dim v = Forms.Vehiclesp
                Dim openings, flashing As Integer
                v.Show()
                ' Each time the palette is shown, this counts the opening and the visible flashing
                ' buttons; the first opening gets one tick, so the second opening shows whether
                ' that moved state carries over.
                AddHandler Forms.color1.Shown, Sub()
                                                   Dim c = Forms.color1
                                                   openings = openings + 1
                                                   If openings = 1 Then Raise(c.Timer1, "OnTick", EventArgs.Empty)
                                                   flashing = {c.red, c.blue, c.yellow, c.pink}.Count(Function(b) b.Visible)
                                               End Sub
                Answer("94", "Random")
                v.Button3.PerformClick()
                v.Button4.PerformClick()
                Assert.Equal(2, openings)
                Assert.Equal(1, flashing)
                Assert.Equal("-1", v.secon.Text)
            End Sub)
    End Sub
End Class
