' The jobs of Form1 on a real X display: Button1 draws straight to the screen, so the
' screen is read back over PictureBox1.
Public Class Form1Tests

    ''' <summary>
    ''' Shows the form and pumps messages for one second so it is painted before a test draws on or
    ''' reads the screen.
    ''' </summary>
    Private Shared Function ShownForm() As Form1
        Dim form As New Form1()
        form.Show()
        Dim settled As Date = Now.AddSeconds(1)
        Do While Now < settled
            Application.DoEvents()
        Loop
        Return form
    End Function

    Private Shared Sub Press(ByVal form As Form1, ByVal name As String)
        ' Searches child controls too and takes the first match, so a missing name throws instead
        ' of returning Nothing.
        CType(form.Controls.Find(name, True)(0), Button).PerformClick()
    End Sub

    ''' <summary>
    ''' Counts the pixels on screen over PictureBox1 that exactly match DarkBlue, so anything
    ''' covering that area changes the count.
    ''' </summary>
    Private Shared Function DarkBluePixels(ByVal form As Form1) As Integer
        Dim box As Control = form.Controls.Find("PictureBox1", True)(0)
        ' CopyFromScreen needs screen coordinates, so the box's client area is converted from its
        ' own coordinates first.
        Dim area As Rectangle = box.RectangleToScreen(box.ClientRectangle)
        Dim count As Integer = 0
        Using shot As New Bitmap(area.Width, area.Height)
            Using g As Graphics = Graphics.FromImage(shot)
                g.CopyFromScreen(area.Location, Point.Empty, area.Size)
            End Using
            For x As Integer = 0 To shot.Width - 1
                For y As Integer = 0 To shot.Height - 1
                    ' Only exact ARGB matches count; blended edge pixels of another shade are
                    ' ignored.
                    If shot.GetPixel(x, y).ToArgb() = Color.DarkBlue.ToArgb() Then count += 1
                Next
            Next
        End Using
        Return count
    End Function

    <Theory>
    <InlineData(1)> <InlineData(2)> <InlineData(3)> <InlineData(4)> <InlineData(5)>
    <InlineData(6)> <InlineData(7)> <InlineData(8)> <InlineData(9)> <InlineData(10)>
    Public Sub DrawPutsTheChosenFigureInDarkBlue(ByVal choice As Integer)
        Using form As Form1 = ShownForm()
            ' The radio button name is built from the case number, e.g. choice 3 selects
            ' "RadioButton3".
            CType(form.Controls.Find("RadioButton" & choice, True)(0), RadioButton).Checked = True
            Press(form, "Button1")
            Assert.True(DarkBluePixels(form) > 0)
        End Using
    End Sub

    <Fact>
    Public Sub ClearLeavesNoDarkBlue()
        Using form As Form1 = ShownForm()
            ' Drawing is checked before clearing, so a zero count afterwards means Button2 removed
            ' the figure rather than nothing having been drawn.
            Press(form, "Button1")
            Assert.True(DarkBluePixels(form) > 0)
            Press(form, "Button2")
            Assert.Equal(0, DarkBluePixels(form))
        End Using
    End Sub

    Private Shared Function Xdotool(ByVal arguments As String) As String
        Dim start As New ProcessStartInfo("xdotool", arguments)
        start.UseShellExecute = False
        start.RedirectStandardOutput = True
        start.RedirectStandardError = True
        Using tool As Process = Process.Start(start)
            ' Standard output is read to its end before WaitForExit, and the trimmed text is
            ' returned.
            Dim output As String = tool.StandardOutput.ReadToEnd()
            tool.WaitForExit()
            Return output.Trim()
        End Using
    End Function

    ' Button3 runs End, which ends the whole process, so the built program is started on its own.
    <Fact>
    Public Sub ExitEndsTheProgramWithCodeZero()
        Using program As Process = Process.Start("mono", """" & GetType(Form1).Assembly.Location & """")
            Dim exitButton As String = Nothing
            ' Polls every half second for up to 30 seconds while the program's windows appear.
            Dim waited As Date = Now.AddSeconds(30)
            Do While exitButton Is Nothing AndAlso Now < waited
                Threading.Thread.Sleep(500)
                Dim names As New Collections.Generic.Dictionary(Of String, String)
                ' The search prints one window id per line; blank pieces from the split are
                ' skipped.
                For Each window As String In Xdotool("search --onlyvisible --pid " & program.Id & " --name .").Split(ControlChars.Lf)
                    ' Maps each window name to its id; a repeated name keeps the last id seen.
                    If window <> "" Then names(Xdotool("getwindowname " & window)) = window
                Next
                If names.ContainsKey("GDI+繪圖") AndAlso names.ContainsKey("結　束") Then exitButton = names("結　束")
            Loop
            Assert.NotNull(exitButton)
            ' Clicks at offset 5,5 inside the button's own window.
            Xdotool("mousemove --window " & exitButton & " 5 5 click 1")
            Assert.True(program.WaitForExit(10000))
            Assert.Equal(0, program.ExitCode)
        End Using
    End Sub
End Class
