''' <summary>
''' Edits five pen colors, a background color and a pen size. Load copies the saved My.Settings
''' values into the swatch buttons and the text box. Each swatch click changes only its own button's
''' BackColor, through the one shared ColorDialog. Only Button1 writes the edits back to My.Settings
''' and Form1, so Button2 closes and discards them. Button3 deletes data folders after confirmation
''' and then ends the program.
''' </summary>
Public Class settings

    Private Sub settings_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        pen1b.BackColor = My.Settings.Pen1
        pen2b.BackColor = My.Settings.Pen2
        pen3b.BackColor = My.Settings.Pen3
        pen4b.BackColor = My.Settings.Pen4
        pen5b.BackColor = My.Settings.Pen5
        backb.BackColor = My.Settings.BackColor
        ' The pen size travels as the text box's Text, and Button1 stores that same Text back, so
        ' whatever the mask accepts is saved.
        MaskedTextBox1.Text = My.Settings.PenSize
    End Sub

    Private Sub pen1b_Click(sender As Object, e As EventArgs) Handles pen1b.Click
        ' Seeding the dialog with the swatch's color makes it open on the current choice; on
        ' Cancel the swatch keeps its old color.
        ColorDialog1.Color = pen1b.BackColor
        If ColorDialog1.ShowDialog() = DialogResult.OK Then
            pen1b.BackColor = ColorDialog1.Color
        End If
        ColorDialog1.Dispose()
    End Sub

    Private Sub pen2b_Click(sender As Object, e As EventArgs) Handles pen2b.Click
        ColorDialog1.Color = pen2b.BackColor
        If ColorDialog1.ShowDialog() = DialogResult.OK Then
            pen2b.BackColor = ColorDialog1.Color
        End If
        ColorDialog1.Dispose()
    End Sub

    Private Sub pen3b_Click(sender As Object, e As EventArgs) Handles pen3b.Click
        ColorDialog1.Color = pen3b.BackColor
        If ColorDialog1.ShowDialog() = DialogResult.OK Then
            pen3b.BackColor = ColorDialog1.Color
        End If
        ColorDialog1.Dispose()
    End Sub

    Private Sub pen4b_Click(sender As Object, e As EventArgs) Handles pen4b.Click
        ColorDialog1.Color = pen4b.BackColor
        If ColorDialog1.ShowDialog() = DialogResult.OK Then
            pen4b.BackColor = ColorDialog1.Color
        End If
        ColorDialog1.Dispose()
    End Sub

    Private Sub pen5b_Click(sender As Object, e As EventArgs) Handles pen5b.Click
        ColorDialog1.Color = pen5b.BackColor
        If ColorDialog1.ShowDialog() = DialogResult.OK Then
            pen5b.BackColor = ColorDialog1.Color
        End If
        ColorDialog1.Dispose()
    End Sub

    Private Sub backb_Click(sender As Object, e As EventArgs) Handles backb.Click
        ColorDialog1.Color = backb.BackColor
        If ColorDialog1.ShowDialog() = DialogResult.OK Then
            backb.BackColor = ColorDialog1.Color
        End If
        ColorDialog1.Dispose()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Close()
        Dispose()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The button colors hold the pending edits and become the settings only at this point.
        My.Settings.Pen1 = pen1b.BackColor
        My.Settings.Pen2 = pen2b.BackColor
        My.Settings.Pen3 = pen3b.BackColor
        My.Settings.Pen4 = pen4b.BackColor
        My.Settings.Pen5 = pen5b.BackColor
        My.Settings.BackColor = backb.BackColor
        My.Settings.PenSize = MaskedTextBox1.Text
        ' The background is also applied to the open Form1 right away, so the main window shows
        ' the new color without a restart.
        Form1.paint_can = False
        Form1.BackColor = backb.BackColor
        Close()
        Dispose()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' DefaultButton2 makes No the default, so pressing Enter does not reset; any answer but
        ' Yes leaves everything untouched.
        If MsgBox("このソフトを初期化します。" + vbCrLf + "設定データ等はすべて規定値に戻りますがよろしいですか？" + vbCrLf + "※初期化後アプリケーションは終了します。", MsgBoxStyle.Critical + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "確認") = MsgBoxResult.Yes Then
            ' Once Yes is chosen, the program ends after this block, whether or not this folder
            ' exists.
            Dim sPath As String = System.Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) _
             & "\PRIDALIN"

            If IO.Directory.Exists(sPath) Then
                Dim i As Integer
                Dim folder As String()
                folder = IO.Directory.GetDirectories(sPath)
                For i = 0 To folder.Length - 1
                    ' Only subfolders whose names start with "WWB" are deleted, recursively; a
                    ' name shorter than three characters never matches.
                    If Microsoft.VisualBasic.Left(IO.Path.GetFileName(folder(i)), 3) = "WWB" Then
                        System.IO.Directory.Delete(folder(i), True)
                    End If
                Next

                Try
                    ' This delete is not recursive, so it succeeds only if nothing else remains;
                    ' otherwise the IOException is swallowed and the folder stays.
                    IO.Directory.Delete(sPath)
                Catch ex As IO.IOException
                End Try
            End If

            End
        End If
    End Sub
End Class
