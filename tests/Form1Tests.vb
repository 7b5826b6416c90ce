' One test for each thing the program does, through Form1 as the program makes it, with each event
' raised through the control so that the form's Handles wiring is what runs.
Public Class Form1Tests

    ''' <summary>
    ''' Calls the control's protected On* method by name through reflection, so the event fires as
    ''' if the control raised it and the form's Handles wiring runs. DoEvents then lets any posted
    ''' messages settle. The name must match a nonpublic instance method on Control, or GetMethod
    ''' returns Nothing.
    ''' </summary>
    Private Shared Sub Raise(ByVal target As Control, ByVal handler As String, ByVal e As EventArgs)
        GetType(Control).GetMethod(handler, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, {e})
        Application.DoEvents()
    End Sub

    Private Shared Function Shown() As Form1
        ' Uses the My.Forms default instance, the same Form1 the program shows. Once that form is
        ' disposed, the next access builds a new one, so each test starts fresh.
        Dim form As Form1 = Photobooth.My.Forms.Form1
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ' Runs the message loop until done, or for two seconds at the most.
    Private Shared Sub PumpUntil(ByVal done As Func(Of Boolean))
        Dim clock As Stopwatch = Stopwatch.StartNew()
        ' Checks done before each pump, so a condition that is already true returns at once. After
        ' two seconds it stops without error and leaves the caller's Assert to report the failure.
        Do Until done() OrElse clock.ElapsedMilliseconds > 2000
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub

    ' The placeholders differ in colour, so the middle pixel tells which image shows.
    Private Shared Sub AssertShows(ByVal expected As Bitmap, ByVal box As PictureBox)
        ' Pixel (7, 10) is also the position that Pressed reports for the mouse.
        Assert.Equal(expected.GetPixel(7, 10), CType(box.Image, Bitmap).GetPixel(7, 10))
    End Sub

    ''' <summary>
    ''' Left button, one click, at (7, 10), with no wheel delta.
    ''' </summary>
    Private Shared ReadOnly Pressed As New MouseEventArgs(MouseButtons.Left, 1, 7, 10, 0)

    <Fact>
    Public Sub Start_plays_the_movie_beside_the_executable_in_a_see_through_form()
        Dim form As Form1 = Shown()
        Try
            Assert.Equal(form.Width, form.AxShockwaveFlash1.Width)
            Assert.Equal(form.Height, form.AxShockwaveFlash1.Height)
            ' The text contains ": playing" even when the file is missing, because the not-found
            ' note comes after the state.
            Assert.Equal(Application.StartupPath & "\Photobooth.swf", form.AxShockwaveFlash1.Movie)
            Assert.Contains(": playing", form.AxShockwaveFlash1.Text)
            Assert.Equal(Color.FromArgb(121, 121, 121), form.TransparencyKey)
            Assert.NotNull(form.Icon)
            Assert.False(form.PictureBox1.Visible)
        Finally
            form.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub Title_bar_shows_once_the_timer_has_fired()
        Dim form As Form1 = Shown()
        Try
            ' The title bar starts hidden and should appear only after the timer fires; the test
            ' also expects that tick to disable Timer1.
            PumpUntil(Function() form.PictureBox1.Visible)
            Assert.True(form.PictureBox1.Visible)
            Assert.False(form.Timer1.Enabled)
        Finally
            form.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub Close_button_shows_pressed_and_closes_the_window()
        Dim form As Form1 = Shown()
        ' This test needs no Try/Finally because the click is expected to dispose the form itself.
        Raise(form.PictureBox2, "OnMouseDown", Pressed)
        AssertShows(Photobooth.My.Resources.Close_Click, form.PictureBox2)
        Raise(form.PictureBox2, "OnClick", EventArgs.Empty)
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub Minimize_button_shows_pressed_and_minimizes_the_window()
        Dim form As Form1 = Shown()
        Try
            Raise(form.PictureBox3, "OnMouseDown", Pressed)
            AssertShows(Photobooth.My.Resources.Min_Click, form.PictureBox3)
            Raise(form.PictureBox3, "OnClick", EventArgs.Empty)
            ' The window state is polled rather than checked at once, giving the message loop time
            ' to apply the minimize.
            PumpUntil(Function() form.WindowState = FormWindowState.Minimized)
            Assert.Equal(FormWindowState.Minimized, form.WindowState)
        Finally
            form.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub Hovering_either_button_highlights_both_and_leaving_either_resets_both()
        Dim form As Form1 = Shown()
        Try
            ' Each pair is (hovered, left), so both orders are covered: hover close and leave
            ' minimize, then hover minimize and leave close.
            For Each pair In {({form.PictureBox2, form.PictureBox3}), ({form.PictureBox3, form.PictureBox2})}
                Raise(pair(0), "OnMouseHover", EventArgs.Empty)
                AssertShows(Photobooth.My.Resources.Close_Hover, form.PictureBox2)
                AssertShows(Photobooth.My.Resources.Min_Hover, form.PictureBox3)
                Raise(pair(1), "OnMouseLeave", EventArgs.Empty)
                AssertShows(Photobooth.My.Resources.Close_Default, form.PictureBox2)
                AssertShows(Photobooth.My.Resources.Min_Default, form.PictureBox3)
            Next
        Finally
            form.Dispose()
        End Try
    End Sub

End Class
