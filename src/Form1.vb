''' <summary>
''' Reads and writes an eight-byte saved-game record, mapping its bytes to the level, lives, minutes
''' and seconds controls on the form. Opening reads the file's first eight bytes and fills the
''' controls from them; saving rebuilds the eight bytes from the controls and writes them to a newly
''' created file. Both paths advance pBar1 one step per field and set the status text. Seconds are
''' split into whole 20-unit blocks in byte 3 and the leftover fraction of a block, scaled to 255,
''' in byte 2.
''' </summary>
Public Class Form1
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub
    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        OpenDialog.Title = "Open File"
        OpenDialog.Filter = "Prince of Persia 1 (*.SAV)|*.SAV"
        OpenDialog.FileName = "PRINCE.SAV"
        OpenDialog.FilterIndex = 0
        OpenDialog.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
        OpenDialog.CheckFileExists = True
        OpenDialog.CheckPathExists = True
        If OpenDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim data(7) As Byte
            Dim fs As New System.IO.FileStream(OpenDialog.FileName, System.IO.FileMode.Open, System.IO.FileAccess.Read)
            fs.Read(data, 0, data.Length)
            fs.Close()

            ' The range of 1 to 4 matches the four fields read below, with one PerformStep each.
            pBar1.Minimum = 1
            pBar1.Maximum = 4
            pBar1.Value = 1
            pBar1.Step = 1

            ToolStripStatusLabel1.Text = "Opening..."

            level.Value = data(4)
            pBar1.PerformStep()

            lives.Value = data(6)
            pBar1.PerformStep()

            ' Minutes form a little-endian 16-bit value, so bytes 4 and 1 give 4 + 256 = 260.
            time_left_minutes.Value = data(0) + (data(1) * 256)
            pBar1.PerformStep()

            ' For example, bytes 128 and 2 give 40 + Round(10.04) = 50.
            time_left_seconds.Value = (data(3) * 20) + (Math.Round(data(2) / 255 * 20))
            pBar1.PerformStep()

            pBar1.Value = 1
            ToolStripStatusLabel1.Text = "Ready"
        End If
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        MsgBox("Prince of Persia Saved Game Editor by Cysalix", MsgBoxStyle.OkOnly, "About...")
    End Sub

    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        SaveDialog.DefaultExt = ".SAV"
        SaveDialog.OverwritePrompt = True
        SaveDialog.Title = "Save File"
        SaveDialog.Filter = "Prince of Persia 1 (*.SAV)|*.SAV"
        SaveDialog.FileName = "PRINCE.SAV"
        SaveDialog.FilterIndex = 0
        If SaveDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim data(7) As Byte
            ' FileMode.Create replaces any existing file, and the bytes are written only after
            ' every field is filled.
            Dim fs As New System.IO.FileStream(SaveDialog.FileName, System.IO.FileMode.Create, System.IO.FileAccess.Write)

            pBar1.Minimum = 1
            pBar1.Maximum = 8
            pBar1.Value = 1
            pBar1.Step = 1

            ToolStripStatusLabel1.Text = "Saving..."

            ' Minutes go into byte 0 alone, and byte 1 is zeroed next.
            data(0) = time_left_minutes.Value
            pBar1.PerformStep()

            data(1) = 0
            pBar1.PerformStep()

            ' Whole 20-unit blocks: 50 seconds gives 2.
            data(3) = Math.Floor(time_left_seconds.Value / 20)
            pBar1.PerformStep()

            ' The remainder of 10 from 50 gives 127.5, which rounds to 128 when stored as a byte,
            ' so reading it back yields 50 again.
            data(2) = ((time_left_seconds.Value - (data(3) * 20)) / 20) * 255
            pBar1.PerformStep()

            data(4) = level.Value
            pBar1.PerformStep()

            data(5) = 0
            pBar1.PerformStep()

            data(6) = lives.Value
            pBar1.PerformStep()

            data(5) = 0

            pBar1.Value = 1

            ToolStripStatusLabel1.Text = "Ready"

            fs.Write(data, 0, data.Length)
            fs.Close()
        End If
    End Sub
End Class
