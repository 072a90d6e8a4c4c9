''' <summary>
''' Tests the trip form by driving it as a user would: Start types a distance and presses Button1,
''' Press repeats clicks, and Ui.Raise fires a timer's OnTick directly, so each tick happens at once
''' and in order. Ui.Messages wraps any step that may show a message box, so the box is read and
''' closed instead of blocking. The checks show that each Button3 click adds 5 to the speed in
''' Label2 and each Button2 click takes off 10. Timer1 moves the car, and Timer2 blinks PictureBox2
''' when the speed is above 90.
''' </summary>
Public Class Form2Tests

    ' Opens TEEKOND, types the distance and presses OK.
    Private Shared Function Start(distance As String) As Form2
        Dim form As New Form2
        form.Show()
        form.TextBox1.Text = distance
        form.Button1.PerformClick()
        Return form
    End Function

    Private Shared Sub Press(button As Button, times As Integer)
        For i = 1 To times
            button.PerformClick()
        Next
    End Sub

    <Fact>
    Public Sub DriveATripToTheEnd()
        Using form = Start("1")
            Assert.False(form.Button1.Enabled)
            Assert.True(form.Button2.Enabled And form.Button3.Enabled And form.Timer1.Enabled)

            ' 12 clicks at 5 each give 60 km/h.
            Press(form.Button3, 12)
            Dim first As String = Nothing, left As Integer
            Dim messages = Ui.Messages(
                Sub()
                    ' Ten ticks finish the 1 km at 60, and the extra ticks are skipped once Timer1
                    ' stops, which is why only one arrival message is expected.
                    For i = 1 To 20
                        If form.Timer1.Enabled Then Ui.Raise(form.Timer1, "OnTick", EventArgs.Empty)
                        If i = 1 Then first = form.Label3.Text : left = form.PictureBox1.Left
                    Next
                End Sub)
            ' At 60 a tick covers 0.1 of the 1 km.
            Assert.Equal(0.1.ToString("0.0"), first)
            ' The car's Left is the travelled fraction of the panel's free width: 0.1 ×
            ' (Panel1.Width − PictureBox1.Width), rounded.
            Assert.Equal(CInt(0.1 * (form.Panel1.Width - form.PictureBox1.Width)), left)
            Assert.Equal({"Kohal"}, messages)
            Assert.False(form.Timer1.Enabled)
            Assert.Equal(1.0.ToString("0.0"), form.Label3.Text)
            Assert.Equal(form.Panel1.Width - form.PictureBox1.Width, form.PictureBox1.Left)
        End Using
    End Sub

    <Fact>
    Public Sub DistanceThatIsNoNumberOrZeroIsRefused()
        ' An empty string is no number and "0" is a zero distance, and both must be refused.
        For Each distance In {"", "0"}
            Dim form As Form2 = Nothing
            ' Start runs inside Messages so the refusal box gets closed; form is assigned in the
            ' lambda so the Using below still disposes it.
            Assert.Equal({"Vale vahemaa"}, Ui.Messages(Sub() form = Start(distance)))
            Using form
                Assert.True(form.Button1.Enabled)
                Assert.False(form.Timer1.Enabled)
            End Using
        Next
    End Sub

    <Fact>
    Public Sub SpeedingUpPast90BlinksTheWarningLight()
        Using form = Start("100")
            ' 18 clicks give 90, which is not above the limit, so Timer2 stays off.
            Press(form.Button3, 18)
            Assert.Equal("90", form.Label2.Text)
            Assert.False(form.Timer2.Enabled)

            ' The 19th click makes 95 and starts the blink timer.
            form.Button3.PerformClick()
            Assert.Equal("95", form.Label2.Text)
            Assert.True(form.Timer2.Enabled)
            ' Each Timer2 tick flips PictureBox2: the first shows it, the second hides it, and the
            ' timer keeps running.
            Ui.Raise(form.Timer2, "OnTick", EventArgs.Empty)
            Assert.True(form.PictureBox2.Visible)
            Ui.Raise(form.Timer2, "OnTick", EventArgs.Empty)
            Assert.False(form.PictureBox2.Visible)
            Assert.True(form.Timer2.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub BrakingTo90PutsTheLightOut()
        Using form = Start("100")
            ' 20 clicks give 100, and one tick lights the warning.
            Press(form.Button3, 20)
            Ui.Raise(form.Timer2, "OnTick", EventArgs.Empty)
            Assert.True(form.PictureBox2.Visible)

            ' One brake takes off 10, back to 90.
            form.Button2.PerformClick()
            Assert.Equal("90", form.Label2.Text)
            ' The next tick at 90 hides the light and stops Timer2.
            Ui.Raise(form.Timer2, "OnTick", EventArgs.Empty)
            Assert.False(form.PictureBox2.Visible)
            Assert.False(form.Timer2.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub SpeedNeverFallsBelowZero()
        Using form = Start("100")
            form.Button3.PerformClick()
            ' 5 minus 10 would be −5, but the speed is held at 0, and a further brake keeps it
            ' there.
            form.Button2.PerformClick()
            Assert.Equal("0", form.Label2.Text)
            form.Button2.PerformClick()
            Assert.Equal("0", form.Label2.Text)
        End Using
    End Sub
End Class
