''' <summary>
''' Serves as an MDI parent that, from a menu command, opens five weekday child windows and fills
''' each window's list from a tab-separated schedule file. Other menu commands close the form or
''' tile or cascade the child windows.
''' </summary>
Public Class Form1

    Private Sub LõpetamineToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles LõpetamineToolStripMenuItem.Click
        Dispose()
    End Sub

    Dim Lugeja As IO.StreamReader
    Private Sub LoeTunniplaanToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LoeTunniplaanToolStripMenuItem.Click
        Dim iMuutuja As Integer
        Dim sPäev, sÕpe, sLahter As String
        Dim MyDocument As Form2
        Dim Aknad As New Collection

        ' Each day name starts with a different letter, and that letter is what matches a file
        ' line to its window.
        Dim sPäevad() As String = {"Esmaspäev", "Teisipäev", "Kolmapäev", "Neljapäev", "Reede"}
        For iMuutuja = 1 To 5

            MyDocument = New Form2

            MyDocument.MdiParent = Me

            MyDocument.Text = sPäevad(iMuutuja - 1)
            MyDocument.Visible = True

            Aknad.Add(MyDocument)
        Next

        Try
            Lugeja = New IO.StreamReader("Tunniplaan.txt")
        Catch ex As Exception
            ' If the file fails to open, the windows just created are closed so no empty set
            ' remains.
            For Each MyDocument In Aknad
                MyDocument.Close()
            Next
            MessageBox.Show("Faili avamine ebaõnnestus", "Viga", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub

        End Try

        Do While Lugeja.EndOfStream = False

            sLahter = Lugeja.ReadLine()

            sPäev = Mid(sLahter, 1, 1)

            ' When a line has no tab, InStr returns 0 and the whole line is kept. For example,
            ' "e<tab>Matemaatika" gives "Matemaatika", which goes to the "Esmaspäev" window.
            sÕpe = Mid(sLahter, InStr(sLahter, vbTab) + 1)

            For Each MyDocument In Aknad

                If UCase(sPäev) = Mid(MyDocument.Text, 1, 1) Then
                    MyDocument.ListBox1.Items.Add(sÕpe)
                    Exit For
                End If
            Next

        Loop
        Lugeja.Close()

        ' This is reached only after a successful read, so the schedule cannot be loaded twice.
        LoeTunniplaanToolStripMenuItem.Enabled = False
    End Sub

    Private Sub KõrvutiToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KõrvutiToolStripMenuItem.Click
        LayoutMdi(MdiLayout.TileHorizontal)
    End Sub

    Private Sub KaskaadinaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KaskaadinaToolStripMenuItem.Click
        LayoutMdi(MdiLayout.Cascade)
    End Sub
End Class
