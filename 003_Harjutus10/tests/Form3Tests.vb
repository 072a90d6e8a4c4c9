''' <summary>
''' Tests the night-sky form, which holds 32 picture-box stars and two timers. Each Timer1 tick
''' reveals one more star until all are out and the timer stops, and Timer2 ticks darken BackColor
''' from sky blue to black. Ui.Raise fires the ticks directly so the tests can count them exactly.
''' </summary>
Public Class Form3Tests

    Private Shared Function Stars(form As Form3) As List(Of PictureBox)
        ' Every PictureBox placed directly on the form counts as a star.
        Return form.Controls.OfType(Of PictureBox)().ToList()
    End Function

    <Fact>
    Public Sub StarsComeOutOneATickUntilAllAreOut()
        Using form As New Form3
            form.Show()
            Assert.Equal(32, Stars(form).Count)
            Assert.Empty(Stars(form).Where(Function(p) p.Visible))

            For tick = 1 To 32
                Ui.Raise(form.Timer1, "OnTick", EventArgs.Empty)
                Dim lit = Stars(form).Where(Function(p) p.Visible).ToList()
                Assert.Equal(tick, lit.Count)
                ' Timer1 stays on after ticks 1 to 31 and is off right after the 32nd.
                Assert.Equal(tick < 32, form.Timer1.Enabled)
                For Each star In lit
                    ' Lit stars are squares of 1 to 4 pixels whose top-left corner lies inside the
                    ' client area.
                    Assert.InRange(star.Width, 1, 4)
                    Assert.Equal(star.Width, star.Height)
                    Assert.InRange(star.Left, 0, form.ClientSize.Width)
                    Assert.InRange(star.Top, 0, form.ClientSize.Height)
                Next
            Next
        End Using
    End Sub

    <Fact>
    Public Sub SkyDarkensFromSkyBlueAndStopsAtBlack()
        Using form As New Form3
            form.Show()
            Ui.Raise(form.Timer2, "OnTick", EventArgs.Empty)
            ' After one tick the colour must be exactly this blue.
            Assert.Equal(Color.FromArgb(134, 205, 234).ToArgb(), form.BackColor.ToArgb())
            ' Up to 300 more ticks are allowed to reach black, and once there Timer2 must be off.
            For i = 1 To 300
                If form.Timer2.Enabled Then Ui.Raise(form.Timer2, "OnTick", EventArgs.Empty)
            Next
            Assert.False(form.Timer2.Enabled)
            Assert.Equal(Color.Black.ToArgb(), form.BackColor.ToArgb())
        End Using
    End Sub
End Class
