Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the board as the program does, and works it as a user would: mouse events on the
''' board and colours read back from the screen.
''' </summary>
Friend Module Desk

    Sub New()
        NewSettingsFolder()
    End Sub

    ''' <summary>Under Mono the settings live in $XDG_DATA_HOME: a new folder stands for a first start, away from the user's.</summary>
    Sub NewSettingsFolder()
        Environment.SetEnvironmentVariable("XDG_DATA_HOME", IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName)
    End Sub

    Function Start() As Form1
        Dim app As New My.MyApplication()
        app.GetType().GetMethod("OnCreateMainForm", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(app, Nothing)
        Dim board As Form1 = GetType(ApplicationServices.WindowsFormsApplicationBase).GetProperty("MainForm", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(app)
        ' Stands in for the window manager, which puts the maximised board at the screen's corner.
        board.StartPosition = FormStartPosition.Manual
        board.Location = Point.Empty
        board.Show()
        Application.DoEvents()
        Return board
    End Function

    Sub Drag(board As Form1, from As Point, [to] As Point)
        Mouse(board.drawzone, "OnMouseDown", from)
        Mouse(board.drawzone, "OnMouseMove", [to])
        Mouse(board.drawzone, "OnMouseUp", [to])
        Application.DoEvents()
    End Sub

    Private Sub Mouse(target As Control, name As String, at As Point)
        Dim raise = GetType(Control).GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic)
        raise.Invoke(target, {New MouseEventArgs(MouseButtons.Left, 1, at.X, at.Y, 0)})
    End Sub

    Function ScreenColor(x As Integer, y As Integer) As Integer
        Using shot As New Bitmap(1, 1)
            Using g As Graphics = Graphics.FromImage(shot)
                g.CopyFromScreen(x, y, 0, 0, New Size(1, 1))
            End Using
            Return shot.GetPixel(0, 0).ToArgb()
        End Using
    End Function

End Module
