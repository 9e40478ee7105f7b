' Every test that shows a form stays in this one class: Mono's Windows Forms must not run on two
' threads at once. Each dialog is answered from a Timer that ticks while it is open.
Public Class Form1Tests
    ''' <summary>
    ''' Each instance of the class gets its own new, randomly named folder under the temp path, so
    ''' the files written by one test never meet those of another.
    ''' </summary>
    Private ReadOnly dir As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName

    ''' <summary>
    ''' Polls every 100 ms for an open form with the given title while click runs. The answer can
    ''' only run while click is still blocked, as it is during a modal dialog's message loop. The
    ''' timer is disposed once click returns.
    ''' </summary>
    Private Shared Sub Answer(title As String, click As Action, answer As Action(Of Form))
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   Dim dialog = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Text = title)
                                   If dialog Is Nothing Then Return
                                   ' Stopping before answering keeps a later tick, fired while the
                                   ' dialog is still open, from answering it a second time.
                                   timer.Stop()
                                   answer(dialog)
                               End Sub
        timer.Start()
        click()
        timer.Dispose()
    End Sub

    ''' <summary>
    ''' Searches depth first through all nested child controls. It strips "&amp;" mnemonic markers,
    ''' so a button shown as "&amp;Open" matches "Open". It returns Nothing when no control matches.
    ''' </summary>
    Private Shared Function Find(Of T As Control)(parent As Control, text As String) As T
        For Each c As Control In parent.Controls
            If TypeOf c Is T AndAlso c.Text.Replace("&", "") = text Then Return c
            Dim inner = Find(Of T)(c, text)
            If inner IsNot Nothing Then Return inner
        Next
        Return Nothing
    End Function

    ' Types the path into the dialog's file-name box and presses the button.
    Private Shared Sub FileDialog(item As ToolStripMenuItem, title As String, file As String, button As String)
        Answer(title, AddressOf item.PerformClick,
               Sub(dialog)
                   ' The file-name box is found by the text it shows when the dialog opens. The
                   ' save tests use the same name even when they target OUT.SAV.
                   Find(Of ComboBox)(dialog, "PRINCE.SAV").Text = file
                   Find(Of Button)(dialog, button).PerformClick()
               End Sub)
    End Sub

    Private Function OpenBytes(ParamArray bytes As Byte()) As Form1
        Dim file = Path.Combine(dir, "PRINCE.SAV")
        IO.File.WriteAllBytes(file, bytes)
        Dim form As New Form1
        form.Show()
        ' Setting lives to a non-zero value first lets a short file show that unread fields are
        ' reset rather than kept.
        form.lives.Value = 9
        FileDialog(form.OpenToolStripMenuItem, "Open File", file, "Open")
        Return form
    End Function

    <Fact>
    Public Sub StartShowsTheWindowReady()
        Dim status As String = Nothing
        ' Invoking the entry point runs the program's startup, which blocks while the main window
        ' is open; closing it lets the call return.
        Answer("Prince of Persia Saved Game Editor",
               Sub() GetType(Form1).Assembly.EntryPoint.Invoke(Nothing, Nothing),
               Sub(window)
                   status = CType(window, Form1).ToolStripStatusLabel1.Text
                   window.Close()
               End Sub)
        Assert.Equal("Ready", status)
    End Sub

    <Fact>
    Public Sub OpenShowsLevelLivesAndTime()
        ' Expected layout: byte 0 is minutes (&H2D = 45), bytes 2–3 {&H80, 2} give 50 seconds,
        ' byte 4 is level and byte 6 is lives.
        Using form = OpenBytes(&H2D, 0, &H80, 2, 3, 0, 4, 0)
            Assert.Equal({3D, 4D, 45D, 50D}, {form.level.Value, form.lives.Value, form.time_left_minutes.Value, form.time_left_seconds.Value})
        End Using
        ' Saving 3 seconds writes 38 to byte 2.
        Using form = OpenBytes(0, 0, 38, 0, 1, 0, 1, 0)
            Assert.Equal(3D, form.time_left_seconds.Value)
        End Using
    End Sub

    <Fact>
    Public Sub ShortFileLeavesUnreadFieldsAtZero()
        ' Five bytes reach level at byte 4 but not lives at byte 6, so lives reads as 0.
        Using form = OpenBytes(&H2D, 0, &H80, 2, 3)
            Assert.Equal({3D, 0D, 45D, 50D}, {form.level.Value, form.lives.Value, form.time_left_minutes.Value, form.time_left_seconds.Value})
        End Using
    End Sub

    <Fact>
    Public Sub SaveWritesTheEightBytes()
        Dim file = Path.Combine(dir, "OUT.SAV")
        Using form As New Form1
            form.Show()
            form.level.Value = 7
            form.lives.Value = 9
            form.time_left_minutes.Value = 30
            form.time_left_seconds.Value = 50
            FileDialog(form.SaveToolStripMenuItem, "Save File", file, "Save")
        End Using
        ' Saving mirrors the read layout: 30 minutes gives &H1E at byte 0, and 50 seconds gives
        ' &H80, 2.
        Assert.Equal(New Byte() {&H1E, 0, &H80, 2, 7, 0, 9, 0}, IO.File.ReadAllBytes(file))
    End Sub

    <Fact>
    Public Sub CancelChangesNoFieldAndNoFile()
        Dim file = Path.Combine(dir, "PRINCE.SAV")
        Dim bytes As Byte() = {&H2D, 0, &H80, 2, 3, 0, 4, 0}
        IO.File.WriteAllBytes(file, bytes)
        ' A dialog that went unheeded would fall back on PRINCE.SAV here.
        Directory.SetCurrentDirectory(dir)
        Using form As New Form1
            form.Show()
            form.level.Value = 7
            ' Cancel must not load the file, so level stays at 7 instead of becoming 3.
            FileDialog(form.OpenToolStripMenuItem, "Open File", file, "Cancel")
            Assert.Equal(7D, form.level.Value)
            FileDialog(form.SaveToolStripMenuItem, "Save File", file, "Cancel")
        End Using
        ' Cancelling the save dialog must leave the file byte for byte as it was written.
        Assert.Equal(bytes, IO.File.ReadAllBytes(file))
    End Sub

    <Fact>
    Public Sub AboutShowsTheAboutBox()
        Dim shown = False
        Using form As New Form1
            form.Show()
            Answer("About...", AddressOf form.AboutToolStripMenuItem.PerformClick,
                   Sub(box)
                       shown = True
                       box.Close()
                   End Sub)
        End Using
        Assert.True(shown)
    End Sub

    <Fact>
    Public Sub ExitClosesTheWindow()
        Using form As New Form1
            form.Show()
            form.ExitToolStripMenuItem.PerformClick()
            ' Exit closes the form, and closing a form shown with Show disposes it.
            Assert.True(form.IsDisposed)
        End Using
    End Sub
End Class
