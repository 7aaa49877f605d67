''' <summary>
''' Checks the drawing board end to end: each test gets its own board from Desk.Start, drives it
''' with Desk.Drag's mouse events and reads pixels back from the screen, and Dispose closes that
''' board. Expected colours come from My.Settings rather than fixed values, so the tests hold for
''' whatever settings are loaded.
''' </summary>
Public Class BoardTests
    Implements IDisposable

    Private ReadOnly board As Form1 = Desk.Start()

    Public Sub Dispose() Implements IDisposable.Dispose
        board.Dispose()
    End Sub

    <Fact>
    Public Sub StartColoursTheToolbarFromSettings()
        ' Desk.Start must hand back the program's default Form1 instance, the same one the rest of
        ' the program reaches through My.MyProject.Forms.
        Assert.Same(My.MyProject.Forms.Form1, board)
        Assert.Equal(My.Settings.BackColor, board.BackColor)
        Assert.Equal(My.Settings.Pen1, board.RadioButton1.BackColor)
        Assert.Equal(My.Settings.Pen2, board.RadioButton2.BackColor)
        Assert.Equal(My.Settings.Pen3, board.RadioButton3.BackColor)
        Assert.Equal(My.Settings.Pen4, board.RadioButton4.BackColor)
        Assert.Equal(My.Settings.Pen5, board.RadioButton5.BackColor)
        Assert.Equal(My.Settings.BackColor, board.RadioButton6.BackColor)
        Dim width As Integer = Screen.PrimaryScreen.Bounds.Width
        ' The toolbar panel sits 45 pixels above the screen's bottom edge, and the two buttons sit
        ' 195 and 95 pixels in from its right edge.
        Assert.Equal(Screen.PrimaryScreen.Bounds.Height - 45, board.Panel1.Top)
        Assert.Equal(width - 195, board.Button1.Left)
        Assert.Equal(width - 95, board.Button2.Left)
    End Sub

    <Fact>
    Public Sub DragDrawsInThePensColourAndWidth()
        board.RadioButton3.Checked = True
        Desk.Drag(board, New Point(100, 200), New Point(300, 200))
        ' With a PenSize of 10, as at a first start, half is 5. The stroke along y=200 must still
        ' show Pen3 at y=204 and the background at y=207, just past its edge.
        Dim half As Integer = My.Settings.PenSize \ 2
        Assert.Equal(My.Settings.Pen3.ToArgb(), Desk.ScreenColor(200, 200))
        Assert.Equal(My.Settings.Pen3.ToArgb(), Desk.ScreenColor(200, 200 + half - 1))
        Assert.Equal(My.Settings.BackColor.ToArgb(), Desk.ScreenColor(200, 200 + half + 2))
    End Sub

    <Fact>
    Public Sub CleanerPaintsTheBackgroundBack()
        board.RadioButton1.Checked = True
        Desk.Drag(board, New Point(100, 300), New Point(300, 300))
        board.RadioButton6.Checked = True
        Desk.Drag(board, New Point(150, 300), New Point(250, 300))
        ' The pen stroke covers x 100 to 300 and the cleaner covers only x 150 to 250. So x=120
        ' keeps Pen1 and x=200 is background again.
        Assert.Equal(My.Settings.Pen1.ToArgb(), Desk.ScreenColor(120, 300))
        Assert.Equal(My.Settings.BackColor.ToArgb(), Desk.ScreenColor(200, 300))
    End Sub

    <Fact>
    Public Sub FinishedStrokeIsShownAgainAfterARepaint()
        board.RadioButton2.Checked = True
        Desk.Drag(board, New Point(100, 400), New Point(300, 400))
        Using g As Graphics = board.drawzone.CreateGraphics()
            g.Clear(My.Settings.BackColor)
        End Using
        ' Clearing through CreateGraphics wipes only the screen pixels. Pen2 can reappear after
        ' this forced repaint only if the board keeps finished strokes and redraws them when it
        ' paints.
        board.Refresh()
        Application.DoEvents()
        Assert.Equal(My.Settings.Pen2.ToArgb(), Desk.ScreenColor(200, 400))
    End Sub

End Class
