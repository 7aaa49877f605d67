''' <summary>
''' Full-screen freehand drawing form. Pressing on drawzone records the start point and whether
''' eraser mode is on, and each move draws a line segment straight onto the control. Releasing the
''' mouse copies the screen into buffer, which each Paint puts back as drawzone's image so strokes
''' survive repaints. Colors, background and pen size come from My.Settings, and the settings dialog
''' can change them.
''' </summary>
Public Class Form1


    Dim BackPos As Point
    Dim mouse_sw As Boolean = False
    Dim cleaner As Boolean = False
    Public paint_can As Boolean = True
    Dim pic As PictureBox
    ''' <summary>
    ''' The height leaves out the 45-pixel strip that panel_set gives Panel1, so the bitmap matches
    ''' drawzone's size.
    ''' </summary>
    Public buffer As New Bitmap(My.Computer.Screen.Bounds.Width, My.Computer.Screen.Bounds.Height - 45)

    Public Sub New()

        InitializeComponent()

        AddHandler drawzone.MouseMove, AddressOf mouse_move
        AddHandler drawzone.MouseDown, AddressOf mouse_down

    End Sub

    Private Sub Form1_Paint(sender As Object, e As EventArgs) Handles MyBase.Paint

        ' When paint_can is False, one repaint skips reassigning the image, and the flag is then
        ' reset.
        If paint_can = True Then
            drawzone.Image = buffer
        Else
            paint_can = True
        End If

    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.SuspendLayout()

        Me.Size = My.Computer.Screen.Bounds.Size

        drawzone.Size = New Size(My.Computer.Screen.Bounds.Width, My.Computer.Screen.Bounds.Height - 45)


        Me.BackColor = My.Settings.BackColor

        panel_set()

        Me.ResumeLayout()

    End Sub

    Private Sub mouse_down(sender As Object, e As MouseEventArgs)
        mouse_sw = True
        BackPos = e.Location
        ' Eraser mode is fixed at press time, so switching radio buttons mid-stroke does not
        ' change the current stroke.
        cleaner = RadioButton6.Checked
    End Sub

    Private Sub mouse_move(sender As Object, e As MouseEventArgs)
        If mouse_sw = False Then Exit Sub
        ' Pen1 is the fallback when none of RadioButton2 to 5 is checked. Eraser strokes use the
        ' background color.
        Dim pen_color As Color = My.Settings.Pen1
        If cleaner = True Then
            pen_color = My.Settings.BackColor
        ElseIf RadioButton2.Checked Then
            pen_color = My.Settings.Pen2
        ElseIf RadioButton3.Checked Then
            pen_color = My.Settings.Pen3
        ElseIf RadioButton4.Checked Then
            pen_color = My.Settings.Pen4
        ElseIf RadioButton5.Checked Then
            pen_color = My.Settings.Pen5
        End If
        ' Segments are drawn on the control surface only. They reach buffer when mouse_up captures
        ' the screen.
        Dim g As Graphics = drawzone.CreateGraphics()
        Dim p As New Pen(pen_color, My.Settings.PenSize)
        g.DrawLine(p, BackPos, e.Location)
        p.Dispose()
        g.Dispose()
        ' The next segment starts where this one ended, which keeps the line continuous.
        BackPos = e.Location
    End Sub

    Private Sub mouse_up(sender As Object, e As MouseEventArgs) Handles drawzone.MouseUp
        mouse_sw = False
        cleaner = False
        Dim g As Graphics = Graphics.FromImage(buffer)
        ' This captures a buffer-sized area from screen origin (0,0), so it lines up with drawzone
        ' only when drawzone sits at that origin.
        g.CopyFromScreen(New Point(0, 0), New Point(0, 0), buffer.Size)
        g.Dispose()
    End Sub

    Private Sub panel_set()

        Panel1.Location = New Point(0, My.Computer.Screen.Bounds.Height - 45)
        Panel1.Size = New Size(My.Computer.Screen.Bounds.Width, 45)

        RadioButton1.BackColor = My.Settings.Pen1
        RadioButton2.BackColor = My.Settings.Pen2
        RadioButton3.BackColor = My.Settings.Pen3
        RadioButton4.BackColor = My.Settings.Pen4
        RadioButton5.BackColor = My.Settings.Pen5
        RadioButton6.BackColor = My.Settings.BackColor

        ' On a 1920-pixel-wide screen, Button1 lands at x 1725 and Button2 at x 1825. Both use
        ' Button1's Y.
        Button1.Location = New Point(My.Computer.Screen.Bounds.Width - 200 + 5, Button1.Location.Y)
        Button2.Location = New Point(My.Computer.Screen.Bounds.Width - 100 + 5, Button1.Location.Y)

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        settings.Visible = False

        settings.Owner = Me

        settings.StartPosition = FormStartPosition.CenterScreen

        settings.ShowDialog(Me)

        ' This reapplies any colors the dialog changed to the radio buttons.
        panel_set() '再設定

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        buffer.Dispose()
        Me.Close()
    End Sub

End Class
