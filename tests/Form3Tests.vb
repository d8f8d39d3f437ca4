''' <summary>
''' Exercises the desktop form through its controls, mostly with PerformClick, and checks which
''' panels show and what each tool does to its control. xUnit builds a new instance for each test,
''' so every fact gets a freshly shown form that Dispose releases afterwards. Modal dialogs are
''' answered by arming Answer before the click that opens them, because ShowDialog blocks the test
''' until the dialog closes. The print fact relies on PDFs appearing in a PDF folder in the user
''' profile and on the pdftotext tool.
''' </summary>
Public Class Form3Tests
    Implements IDisposable

    Private ReadOnly desktop As New Form3

    Sub New()
        ' The form is shown here because Visible reads False for every control of a form that
        ' isn't shown.
        desktop.Show()
    End Sub

    Sub Dispose() Implements IDisposable.Dispose
        desktop.Dispose()
    End Sub

    <Fact>
    Sub BrowserOpensFromButtonAndMenuAndCloses()
        Assert.False(desktop.Panel6.Visible)
        desktop.Button14.PerformClick()
        Assert.True(desktop.Panel6.Visible)
        desktop.CloseToolStripMenuItem.PerformClick()
        Assert.False(desktop.Panel6.Visible)
        desktop.IMozileBrowserToolStripMenuItem1.PerformClick()
        Assert.True(desktop.Panel6.Visible)
    End Sub

    <Fact>
    Sub StartDropsDownTheFileMenu()
        ' A Label has no PerformClick, so Raise calls its protected OnClick in place of a user's
        ' click.
        Raise(desktop.Label1, "OnClick")
        Assert.True(desktop.FileToolStripMenuItem1.DropDown.Visible)
        desktop.FileToolStripMenuItem1.HideDropDown()
    End Sub

    <Fact>
    Sub ComputerOpensForm5()
        desktop.Button19.PerformClick()
        ' Single fails if more than one Form5 is open, so the check also proves that one click
        ' opened exactly one.
        Dim computer = Application.OpenForms.OfType(Of Form5).Single()
        Assert.True(computer.Visible)
        computer.Close()
    End Sub

    <Fact>
    Sub MediaPlayerPlaysThePickedFileUntilClosed()
        ' GetTempFileName creates a real empty file, so the open dialog accepts the typed name.
        Dim media = Path.GetTempFileName()
        desktop.Button17.PerformClick()
        Assert.True(desktop.Panel5.Visible)

        ' The timer behind Answer finds the open dialog and presses Cancel from inside the
        ' dialog's own message loop.
        Answer("Open", Sub(dialog) Find(Of Button)(dialog, "Cancel").PerformClick())
        desktop.Button4.PerformClick()
        Assert.Equal("", desktop.AxWindowsMediaPlayer1.URL)

        Answer("Open", Sub(dialog) PickFile(dialog, media, "Open"))
        desktop.Button4.PerformClick()
        Assert.Equal(media, desktop.AxWindowsMediaPlayer1.URL)

        desktop.Button21.PerformClick()
        Assert.Equal("", desktop.AxWindowsMediaPlayer1.URL)
        Assert.False(desktop.Panel5.Visible)
    End Sub

    <Fact>
    Sub ShutDownClosesTheDesktopOnceTheShutdownScreenCloses()
        ' The first click starts the screen's timer, and the 50 ticks fill the bar to 100 at 2 per
        ' tick. The second click then closes the screen, which lets ShowDialog return.
        Answer("Galvanor OS 2X Work - Shutdown",
               Sub(screen As Form4)
                   screen.Button1.PerformClick()
                   For tick = 1 To 50
                       Raise(screen.Timer1, "OnTick")
                   Next
                   screen.Button1.PerformClick()
               End Sub)
        desktop.Button20.PerformClick()
        ' Close disposes a modelessly shown form, so IsDisposed shows that Me.Close ran after the
        ' shutdown screen closed.
        Assert.True(desktop.IsDisposed)
    End Sub

    ' The Work editor

    <Fact>
    Sub WorkOpensAndClosesFromButtonAndMenu()
        desktop.Button18.PerformClick()
        Assert.True(desktop.Panel7.Visible)
        desktop.Button22.PerformClick()
        Assert.False(desktop.Panel7.Visible)
        desktop.Button18.PerformClick()
        desktop.ExitToolStripMenuItem1.PerformClick()
        Assert.False(desktop.Panel7.Visible)
    End Sub

    <Fact>
    Sub NewUndoAndRedoChangeTheTypedText()
        Dim editor = desktop.RichTextBox1
        ' Inserting through SelectedText gives Undo one step to take back, so Undo empties the box
        ' and Redo restores Hello.
        editor.SelectedText = "Hello"
        desktop.UndoToolStripMenuItem.PerformClick()
        Assert.Equal("", editor.Text)
        desktop.RedoToolStripMenuItem.PerformClick()
        Assert.Equal("Hello", editor.Text)
        desktop.NewToolStripMenuItem.PerformClick()
        Assert.Equal("", editor.Text)
    End Sub

    <Fact>
    Sub CopyCutAndPasteMoveTheSelection()
        Dim editor = desktop.RichTextBox1
        editor.Text = "one two"
        editor.Select(0, 3)
        desktop.CopyToolStripMenuItem.PerformClick()
        ' The caret after "one two" makes the pasted "one" give "one twoone". Select(4, 3) then
        ' covers "two", and cutting it leaves "one one". Pasting it at 0 gives "twoone one".
        editor.Select(7, 0)
        desktop.PasteToolStripMenuItem.PerformClick()
        ' Mono's RichTextBox ends pasted text with a line break.
        Assert.Equal("one twoone", editor.Text.TrimEnd())
        editor.Select(4, 3)
        desktop.CutToolStripMenuItem.PerformClick()
        Assert.Equal("one one", editor.Text.TrimEnd())
        editor.Select(0, 0)
        desktop.PasteToolStripMenuItem.PerformClick()
        Assert.Equal("twoone one", editor.Text.TrimEnd())
    End Sub

    <Fact>
    Sub FontSetsTheChosenFontOnTheSelectionUnlessCancelled()
        Dim editor = desktop.RichTextBox1
        editor.Text = "big"
        editor.SelectAll()
        ' The size is read first so the check can show that a cancelled dialog left the
        ' selection's font untouched.
        Dim before = editor.SelectionFont.Size
        Answer("Font", Sub(dialog) Find(Of Button)(dialog, "Cancel").PerformClick())
        desktop.FontToolStripMenuItem.PerformClick()
        Assert.Equal(before, editor.SelectionFont.Size)

        Answer("Font", Sub(dialog)
                           ' The dialog's size list is found by its current text 8 and set to 20,
                           ' which OK then applies to the whole selection.
                           Find(Of ListBox)(dialog, "8").Text = "20"
                           Find(Of Button)(dialog, "OK").PerformClick()
                       End Sub)
        desktop.FontToolStripMenuItem.PerformClick()
        Assert.Equal(20.0F, editor.SelectionFont.Size)
    End Sub

    <Fact>
    Sub ColorSetsTheChosenColourOnTheSelection()
        Dim editor = desktop.RichTextBox1
        editor.Text = "red"
        editor.SelectAll()
        Answer("Color", Sub(dialog)
                            ' the first cell of Mono's palette
                            Raise(dialog.Controls(11).Controls(0), "OnClick")
                            Find(Of Button)(dialog, "OK").PerformClick()
                        End Sub)
        desktop.ColorToolStripMenuItem.PerformClick()
        ' This only shows that the colour moved away from black, not which palette colour was
        ' picked.
        Assert.NotEqual(Color.Black.ToArgb(), editor.SelectionColor.ToArgb())
    End Sub

    <Fact>
    Sub BuildWritesTheTextToTheChosenFileUnlessCancelled()
        ' A fresh GUID name means the file can't exist beforehand, so File.Exists after Cancel
        ' shows that nothing was written.
        Dim target = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".txt")
        desktop.RichTextBox1.Text = "built text"
        Answer("Save As", Sub(dialog) Find(Of Button)(dialog, "Cancel").PerformClick())
        desktop.BuildToolStripMenuItem.PerformClick()
        Assert.False(File.Exists(target))

        Answer("Save As", Sub(dialog) PickFile(dialog, target, "Save"))
        desktop.BuildToolStripMenuItem.PerformClick()
        Assert.Equal("built text", File.ReadAllText(target))
        File.Delete(target)
    End Sub

    <Fact>
    Sub PrintPutsTheTextOnThePrintedPage()
        ' CreateDirectory returns the folder whether or not it already exists, so polling can
        ' start before any PDF arrives.
        Dim folder = Directory.CreateDirectory(Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")).FullName
        ' The GUID makes the printed text unique, so no older PDF in the folder can satisfy the
        ' check.
        Dim text = "printed " & Guid.NewGuid().ToString("N")
        desktop.RichTextBox1.Text = text
        ' Starting one second early allows for file times coarser than Date.Now, so a PDF written
        ' just after the click still passes the filter.
        Dim started = Date.Now.AddSeconds(-1)
        desktop.PrintToolStripMenuItem2.PerformClick()

        Dim printed As String = ""
        ' The loop polls every half second for up to 60 seconds. It rebuilds the extracted text on
        ' each pass, because a PDF may still be partly written.
        Do Until printed.Contains(text) OrElse Date.Now > started.AddSeconds(60)
            Threading.Thread.Sleep(500)
            printed = ""
            For Each pdf In Directory.GetFiles(folder, "*.pdf").Where(Function(f) File.GetLastWriteTime(f) >= started)
                ' With "-" as its output, pdftotext writes to standard output. That output is read
                ' to the end before WaitForExit, so a full pipe can't stall the process.
                Dim pdftotext = Diagnostics.Process.Start(New Diagnostics.ProcessStartInfo("pdftotext", """" & pdf & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
                printed &= pdftotext.StandardOutput.ReadToEnd()
                pdftotext.WaitForExit()
            Next
        Loop
        Assert.Contains(text, printed)
    End Sub
End Class
