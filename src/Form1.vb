''' <summary>
''' Runs a window that plays a Flash movie from the program's folder, reveals PictureBox1 after one
''' timer tick, and uses two picture boxes as close and minimize buttons. Hovering over either
''' button shows both hover images, leaving either restores both defaults, and a press shows only
''' that button's click image.
''' </summary>
Public Class Form1

    <STAThread()> _
    Public Shared Sub Main()
        ' Closing this form ends the message loop started here, and with it the program.
        Application.Run(My.Forms.Form1)
    End Sub

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.StartPosition = FormStartPosition.CenterScreen
        AxShockwaveFlash1.Width = Me.Width
        AxShockwaveFlash1.Height = Me.Height
        AxShockwaveFlash1.Stop()
        ' The path is built by plain concatenation, so Photobooth.swf must sit beside the
        ' executable.
        AxShockwaveFlash1.Movie = Application.StartupPath + "\Photobooth.swf"
        AxShockwaveFlash1.Play()
        ' Fires only once, because the Tick handler disables the timer after showing PictureBox1.
        Timer1.Enabled = True
        ' Pixels drawn in exactly this grey become see-through, letting whatever lies behind the
        ' window show.
        Me.TransparencyKey = Color.FromArgb(121, 121, 121)
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        PictureBox1.Visible = True
        Timer1.Enabled = False
    End Sub
    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        ' This is the form passed to Application.Run, so closing it exits the application.
        Me.Close()
    End Sub
    Private Sub PictureBox2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox2.MouseDown
        PictureBox2.Image = My.Resources.Close_Click
    End Sub
    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox2.MouseHover
        PictureBox2.Image = My.Resources.Close_Hover
        PictureBox3.Image = My.Resources.Min_Hover
    End Sub
    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox2.MouseLeave
        PictureBox2.Image = My.Resources.Close_Default
        PictureBox3.Image = My.Resources.Min_Default
    End Sub
    Private Sub PictureBox3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox3.MouseDown
        PictureBox3.Image = My.Resources.Min_Click
    End Sub
    Private Sub PictureBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox3.MouseHover
        PictureBox2.Image = My.Resources.Close_Hover
        PictureBox3.Image = My.Resources.Min_Hover
    End Sub
    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox3.MouseLeave
        PictureBox2.Image = My.Resources.Close_Default
        PictureBox3.Image = My.Resources.Min_Default
    End Sub
    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        Me.WindowState = FormWindowState.Minimized

    End Sub


End Class
