''' <summary>
''' Tests the timetable program. The main form is an MDI parent whose menu item reads Tunniplaan.txt
''' from the current directory and opens one Form2 window per weekday, each listing that day's
''' lessons in ListBox1. Read points the current directory at a chosen folder for the click and
''' collects any message box through Ui.Messages. Days, Lessons and WindowList then read the child
''' windows and the window menu. The folder is either the test output directory, for the shipped
''' file, or a NewFolder, for written or missing files.
''' </summary>
Public Class Form1Tests

    ' Opens the main form and reads the timetable from the given folder, as if the program ran there.
    Private Shared Function Read(folder As String, messages As List(Of String)) As Form1
        Dim form As New Form1
        form.Show()
        ' The current directory is process-wide, so it is restored in Finally even if the click
        ' throws, and Ui turns off parallel test runs.
        Dim before = Environment.CurrentDirectory
        Environment.CurrentDirectory = folder
        Try
            ' PerformClick is passed as the action so a failure box raised while reading is
            ' collected and closed.
            messages.AddRange(Ui.Messages(AddressOf form.LoeTunniplaanToolStripMenuItem.PerformClick))
        Finally
            Environment.CurrentDirectory = before
        End Try
        Return form
    End Function

    Private Shared Function Days(form As Form1) As List(Of Form2)
        Return form.MdiChildren.OfType(Of Form2)().ToList()
    End Function

    Private Shared Function Lessons(form As Form1, day As String) As String()
        ' Single fails the test if no window or more than one has that title, so every checked day
        ' window must exist even with no lessons.
        Return Days(form).Single(Function(d) d.Text = day).ListBox1.Items.Cast(Of String)().ToArray()
    End Function

    Private Shared Function WindowList(form As Form1) As String()
        ' Each window-menu entry has a three-character prefix before the title, and Substring(3)
        ' strips it.
        Return form.PäevadToolStripMenuItem.DropDownItems.OfType(Of ToolStripItem)().Select(Function(i) i.Text.Substring(3)).ToArray()
    End Function

    Private Shared Function NewFolder() As String
        ' A random name under the temp folder gives each test its own empty folder.
        Dim folder = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(folder)
        Return folder
    End Function

    <Fact>
    Public Sub ReadsTheShippedTimetableIntoFiveDayWindows()
        Dim messages As New List(Of String)
        ' The output folder must hold the shipped Tunniplaan.txt, and reading it shows no message.
        Using form = Read(AppDomain.CurrentDomain.BaseDirectory, messages)
            Assert.Empty(messages)
            Assert.Equal({"Esmaspäev", "Teisipäev", "Kolmapäev", "Neljapäev", "Reede"}, Days(form).Select(Function(d) d.Text))
            Assert.Equal({"Matemaatika", "Eesti keel", "Kehaline kasvatus"}, Lessons(form, "Esmaspäev"))
            Assert.Equal({"Informaatika", "Vene keel", "Kunstiõpetus"}, Lessons(form, "Reede"))
            ' After a good read the menu item is disabled, while a failed read leaves it enabled.
            Assert.False(form.LoeTunniplaanToolStripMenuItem.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub LinesGoByTheirInitial()
        Dim folder = NewFolder()
        ' Each line is an initial, then optionally a tab and the lesson.
        IO.File.WriteAllLines(IO.Path.Combine(folder, "Tunniplaan.txt"),
            {"T" & vbTab & "Füüsika", "KKeemia", "X" & vbTab & "Muusika", "n" & vbTab & "Bioloogia", ""})
        Dim messages As New List(Of String)
        Using form = Read(folder, messages)
            Assert.Empty(messages)
            ' T maps to Teisipäev, and only the text after the tab is kept.
            Assert.Equal({"Füüsika"}, Lessons(form, "Teisipäev"))
            ' No tab: the whole line is the lesson.
            Assert.Equal({"KKeemia"}, Lessons(form, "Kolmapäev"))
            ' A lowercase initial is accepted: n goes to Neljapäev.
            Assert.Equal({"Bioloogia"}, Lessons(form, "Neljapäev"))
            ' An unknown initial or an empty line goes nowhere.
            Assert.Empty(Lessons(form, "Esmaspäev"))
            ' Both windows exist though empty, so all five day windows open even when a day gets
            ' no lines.
            Assert.Empty(Lessons(form, "Reede"))
        End Using
    End Sub

    <Fact>
    Public Sub MissingTimetableIsReported()
        Dim messages As New List(Of String)
        Using form = Read(NewFolder(), messages)
            ' A missing file gives exactly this one message, opens no windows and leaves the menu
            ' item enabled for another try.
            Assert.Equal({"Faili avamine ebaõnnestus"}, messages)
            Assert.Empty(Days(form))
            Assert.True(form.LoeTunniplaanToolStripMenuItem.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub DayWindowsAreListedTiledAndCascaded()
        Using form = Read(AppDomain.CurrentDomain.BaseDirectory, New List(Of String))
            Assert.Equal({"Esmaspäev", "Teisipäev", "Kolmapäev", "Neljapäev", "Reede"}, WindowList(form))

            form.KõrvutiToolStripMenuItem.PerformClick()
            ' Sorting by Top lets the loop compare neighbours: tiling stacks the five windows in
            ' one column with equal left edge and width, each starting where the previous one
            ' ends.
            Dim tiles = Days(form).Select(Function(d) d.Bounds).OrderBy(Function(b) b.Top).ToList()
            For i = 1 To 4
                Assert.Equal(tiles(0).Left, tiles(i).Left)
                Assert.Equal(tiles(0).Width, tiles(i).Width)
                Assert.Equal(tiles(i - 1).Bottom, tiles(i).Top)
            Next

            form.KaskaadinaToolStripMenuItem.PerformClick()
            ' Mono's cascade sets the windows on one diagonal, the same size, the active one in front.
            Dim steps = Days(form).Select(Function(d) d.Bounds).ToList()
            Assert.All(steps, Sub(b) Assert.Equal(b.Left, b.Top))
            Assert.All(steps, Sub(b) Assert.Equal(steps(0).Size, b.Size))
            ' At least four distinct offsets among five windows shows the cascade really spreads
            ' them out.
            Assert.True(steps.Select(Function(b) b.Top).Distinct().Count() >= 4)
        End Using
    End Sub

    <Fact>
    Public Sub SulgeClosesADay()
        Using form = Read(AppDomain.CurrentDomain.BaseDirectory, New List(Of String))
            ' Button1 on a day window closes just that window.
            Days(form).Single(Function(d) d.Text = "Kolmapäev").Button1.PerformClick()
            Assert.Equal({"Esmaspäev", "Teisipäev", "Neljapäev", "Reede"}, Days(form).Select(Function(d) d.Text))
            ' The window menu drops the closed day too and keeps the others in order.
            Assert.Equal({"Esmaspäev", "Teisipäev", "Neljapäev", "Reede"}, WindowList(form))
        End Using
    End Sub

    <Fact>
    Public Sub LõpetamineEndsTheProgram()
        Dim form As New Form1
        form.Show()
        ' No Using here, because the menu item itself must close and dispose the main form.
        form.LõpetamineToolStripMenuItem.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub
End Class
