''' <summary>
''' Checks the settings dialog opened from the board's Button1. ChangeAllAndPress fills every field
''' of the dialog, then presses OK or Cancel. The tests compare My.Settings, the board's swatches
''' and its Enabled state afterwards. Dispose closes the board and reloads My.Settings, so values
''' the test changed in memory do not reach the next test.
''' </summary>
Public Class SettingsTests
    Implements IDisposable

    Private ReadOnly board As Form1 = Desk.Start()

    Public Sub Dispose() Implements IDisposable.Dispose
        board.Dispose()
        My.Settings.Reload()
    End Sub

    ''' <summary>Opens 設定(S) from the board, changes every swatch and the pen size, then presses the given button.</summary>
    Private Sub ChangeAllAndPress(press As Func(Of settings, Button))
        AddHandler My.MyProject.Forms.settings.Shown,
            Sub(sender, e)
                ' The handler is attached to the default settings form's Shown event, so it only
                ' takes effect if Button1 shows that default instance.
                Dim dialog As settings = sender
                dialog.pen1b.BackColor = Color.Purple
                dialog.pen2b.BackColor = Color.Orange
                dialog.pen3b.BackColor = Color.Teal
                dialog.pen4b.BackColor = Color.Brown
                dialog.pen5b.BackColor = Color.Gray
                dialog.backb.BackColor = Color.Navy
                dialog.MaskedTextBox1.Text = "7"
                ' The button click is queued rather than run directly, so it runs after Shown
                ' returns and the dialog is fully up.
                dialog.BeginInvoke(New Action(AddressOf press(dialog).PerformClick))
            End Sub
        board.Button1.PerformClick()
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub OkStoresTheSettingsAndRecoloursTheBoard()
        ChangeAllAndPress(Function(dialog) dialog.Button1)
        Assert.Equal({Color.Purple, Color.Orange, Color.Teal, Color.Brown, Color.Gray, Color.Navy},
                     {My.Settings.Pen1, My.Settings.Pen2, My.Settings.Pen3, My.Settings.Pen4, My.Settings.Pen5, My.Settings.BackColor})
        Assert.Equal(7, My.Settings.PenSize)
        ' The cleaner swatch (RadioButton6) and the board itself both take the new background
        ' colour, which is why Navy appears twice.
        Assert.Equal({Color.Purple, Color.Orange, Color.Teal, Color.Brown, Color.Gray, Color.Navy, Color.Navy},
                     {board.RadioButton1.BackColor, board.RadioButton2.BackColor, board.RadioButton3.BackColor,
                      board.RadioButton4.BackColor, board.RadioButton5.BackColor, board.RadioButton6.BackColor, board.BackColor})
        ' The board must be usable again once the dialog has closed.
        Assert.True(board.Enabled)
    End Sub

    <Fact>
    Public Sub CancelLeavesTheSettingsAsTheyWere()
        ' Joining all seven values into one string lets a single comparison catch a change to any
        ' of them.
        Dim stored = Function() String.Join(",", My.Settings.Pen1, My.Settings.Pen2, My.Settings.Pen3, My.Settings.Pen4,
                                            My.Settings.Pen5, My.Settings.BackColor, My.Settings.PenSize)
        Dim before As String = stored()
        ChangeAllAndPress(Function(dialog) dialog.Button2)
        Assert.Equal(before, stored())
        Assert.Equal(My.Settings.Pen1, board.RadioButton1.BackColor)
        Assert.True(board.Enabled)
    End Sub

End Class
