Public Class PaletteTests
    <Fact>
    Public Sub ATickMovesTheFlashingButtonOn()
        Run(Sub()
                Dim c = Forms.color1
                c.Show()
                Assert.Equal({True, False, False, False}, {c.red.Visible, c.blue.Visible, c.yellow.Visible, c.pink.Visible})
                Raise(c.Timer1, "OnTick", EventArgs.Empty)
                Assert.Equal({False, True, False, False}, {c.red.Visible, c.blue.Visible, c.yellow.Visible, c.pink.Visible})
                Raise(c.Timer1, "OnTick", EventArgs.Empty)
                Raise(c.Timer1, "OnTick", EventArgs.Empty)
                Raise(c.Timer1, "OnTick", EventArgs.Empty)
                Assert.True(c.red.Visible)
            End Sub)
    End Sub
End Class
