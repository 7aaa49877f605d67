''' <summary>
''' Checks that settings outlive a restart: each test first points the settings store at a new empty
''' folder, so it begins like a first start.
''' </summary>
Public Class KeepSettingsTests

    Public Sub New()
        Desk.NewSettingsFolder()
    End Sub

    <Fact>
    Public Sub SavedSettingsAreReadBackAtTheNextStart()
        Dim untouched As New My.MySettings()
        ' Saving untouched settings still writes the defaults, so the next instance reads the same
        ' values.
        untouched.Save()
        Dim read As New My.MySettings()
        Assert.Equal({Color.Black, Color.Red, Color.Blue, Color.Yellow, Color.Lime, Color.White},
                     {read.Pen1, read.Pen2, read.Pen3, read.Pen4, read.Pen5, read.BackColor})
        Assert.Equal(10, read.PenSize)
        read.Pen1 = Color.Purple
        read.PenSize = 3
        read.Save()
        Dim again As New My.MySettings()
        Assert.Equal({Color.Purple, Color.Red}, {again.Pen1, again.Pen2})
        Assert.Equal(3, again.PenSize)
    End Sub

    <Fact>
    Public Sub ExitEndsTheProgramAndSavesTheSettings()
        My.Settings.PenSize = 4
        Dim board As Form1 = My.MyProject.Forms.Form1
        ' BeginInvoke queues the exit click until Run's message loop is running. Run returns once
        ' the board has closed.
        AddHandler board.Shown, Sub() board.BeginInvoke(New Action(AddressOf board.Button2.PerformClick))
        My.MyProject.Application.Run({})
        Assert.True(board.IsDisposed)
        ' Reload rereads the saved file, so a PenSize of 4 shows that exiting saved it.
        My.Settings.Reload()
        Assert.Equal(4, My.Settings.PenSize)
    End Sub

End Class
