''' <summary>
''' Simulates a trip. Button1 checks the entered distance and starts Timer1. Button3 raises the
''' speed and Button2 lowers it. Each Timer1 tick adds speed/600 to the distance covered and slides
''' PictureBox1 across Panel1 by the fraction covered. A speed above 90 starts Timer2, which blinks
''' PictureBox2 until the speed falls back.
''' </summary>
Public Class Form2
    Dim Vahemaa As Single
    Dim Labitud As Single
    Dim Kiirus As Integer
    ''' <summary>
    ''' Speed added by each Button3 click.
    ''' </summary>
    Const Moju = 5

    Private Sub Button1_Click(sender As System.Object, _
                              e As System.EventArgs) Handles Button1.Click
        ' A distance that is no number, or not above zero, is never arrived at.
        If Not IsNumeric(TextBox1.Text) OrElse CSng(TextBox1.Text) <= 0 Then
            MessageBox.Show("Vale vahemaa", "Teade")
            Exit Sub
        End If
        Button1.Enabled = False
        Button2.Enabled = True
        Button3.Enabled = True
        Vahemaa = CSng(TextBox1.Text)
        Timer1.Start()
    End Sub

    Private Sub Button3_Click(sender As System.Object, _
                              e As System.EventArgs) Handles Button3.Click
        Kiirus = Kiirus + Moju
        Label2.Text = CStr(Kiirus)
        If Kiirus > 90 Then Timer2.Start()
    End Sub

    Private Sub Button2_Click(sender As System.Object, _
                              e As System.EventArgs) Handles Button2.Click
        ' Braking removes 10 per click and is clamped at zero, so the distance covered never
        ' shrinks.
        Kiirus = Kiirus - 10
        If Kiirus < 0 Then
            Kiirus = 0
        End If
        Label2.Text = CStr(Kiirus)
    End Sub

    Private Sub Timer1_Tick(sender As System.Object, _
                            e As System.EventArgs) Handles Timer1.Tick
        ' At speed 60, each tick adds 0.1 to the distance covered.
        Labitud = Labitud + Kiirus / 600

        Label3.Text = Format(Labitud, "0.0")
        Dim Seisund As Single = Labitud / Vahemaa

        ' Seisund is the fraction travelled, so 0.5 puts the picture halfway across the panel's
        ' free width.
        PictureBox1.Left = CInt(Seisund * (Panel1.Width - PictureBox1.Width))

        If Seisund >= 1 Then
            Timer1.Stop()
            MessageBox.Show("Kohal", "Teade")
        End If

    End Sub

    Private Sub Timer2_Tick(sender As System.Object, _
                            e As System.EventArgs) Handles Timer2.Tick
        PictureBox2.Visible = Not PictureBox2.Visible
        ' Once the speed is 90 or less, the picture is hidden even if it was mid-blink.
        If Kiirus <= 90 Then
            PictureBox2.Visible = False
            Timer2.Stop()
        End If
    End Sub
End Class
