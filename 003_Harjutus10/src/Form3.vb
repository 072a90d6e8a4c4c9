''' <summary>
''' Shows the form's picture boxes one per Timer1 tick, each at a random size and position, while
''' Timer2 fades the background toward black.
''' </summary>
Public Class Form3
    Dim R, G, B As Integer
    Dim Tahed As New Collection
    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        R = BackColor.R
        G = BackColor.G
        B = BackColor.B
        Randomize()
        For Each cnt In Controls
            If TypeOf cnt Is PictureBox Then
                Tahed.Add(cnt)
            End If
        Next
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Int(Rnd() * 4) gives 0 to 3, so each picture is 1 to 4 pixels square.
        Dim s As Integer = Int(Rnd() * 4) + 1
        ' Collection indexes start at 1, and the item is removed after use, so each picture is
        ' shown once.
        Dim pic As PictureBox = Tahed(1)
        Tahed.Remove(1)
        pic.Size = New Size(s, s)
        pic.Left = Rnd() * ClientSize.Width
        pic.Top = Rnd() * ClientSize.Height
        pic.Visible = True
        ' Stopping here keeps the next tick from reading an empty collection.
        If Tahed.Count = 0 Then Timer1.Stop()
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        If R > 0 Then R -= 1
        If G > 0 Then G -= 1
        B -= 1
        BackColor = Color.FromArgb(R, G, B)
        ' Only B ends the fade; R and G stay at zero once they reach it.
        If B = 0 Then Timer2.Stop()

    End Sub

End Class
