''' <summary>
''' Runs a desktop-style window whose tool panels are shown and hidden in place. Panel6 holds a web
''' browser, Panel5 a media player and Panel7 a rich-text editor. Each panel is opened by a button
''' or menu item and closed by another. The handlers only forward to their control, so all state
''' lives in those controls. Form5 is shown modelessly, while Form4 is shown modally, and this form
''' closes once Form4 returns.
''' </summary>
Public Class Form3

    ''' <summary>
    ''' Handles both the menu item and Button14, so either one shows the browser panel. Hiding it is
    ''' left to CloseToolStripMenuItem.
    ''' </summary>
    Private Sub IMozileBrowserToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IMozileBrowserToolStripMenuItem1.Click, Button14.Click
        Panel6.Show()
    End Sub

    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        Panel6.Hide()
    End Sub

    Private Sub ToolStripTextBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTextBox2.Click
        ' Selecting the whole address on click lets a typed address replace the old one instead of
        ' being inserted into it.
        ToolStripTextBox2.SelectAll()
    End Sub

    Private Sub ToolStripButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton10.Click
        ' The address goes to Navigate exactly as typed, so an empty or malformed address is left
        ' for the WebBrowser control to handle.
        WebBrowser2.Navigate(ToolStripTextBox2.Text)
    End Sub

    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click
        WebBrowser2.GoBack()
    End Sub

    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click
        WebBrowser2.GoForward()
    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        WebBrowser2.Refresh()
    End Sub

    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        WebBrowser2.GoHome()
    End Sub

    Private Sub ToolStripButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton11.Click
        WebBrowser2.Stop()
    End Sub

    Private Sub PrintToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem1.Click
        WebBrowser2.Print()
    End Sub

    ''' <summary>
    ''' Form5 is shown modelessly through its default instance, so this form stays usable and a
    ''' repeated click shows that same instance.
    ''' </summary>
    Private Sub ComputerToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComputerToolStripMenuItem1.Click, Button19.Click
        Form5.Show()
    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        Panel5.Show()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim dialog As New OpenFileDialog
        If dialog.ShowDialog() = DialogResult.OK Then
            ' A cancelled dialog leaves the current URL, and so what is loaded, unchanged.
            AxWindowsMediaPlayer1.URL = dialog.FileName
        End If
    End Sub

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        ' The player is closed before the panel is hidden, so its media doesn't keep going out of
        ' sight.
        AxWindowsMediaPlayer1.close()
        Panel5.Hide()
    End Sub

    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        ' ShowDialog blocks until Form4 closes, and only then does Me.Close run, so the desktop
        ' stays open behind the shutdown screen.
        Form4.ShowDialog()
        Me.Close()
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        ' Clicking the label opens the File menu's drop-down, as a click on that menu item would.
        FileToolStripMenuItem1.ShowDropDown()
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        Panel7.Show()
    End Sub

    ''' <summary>
    ''' Button22 and the editor's Exit item share this handler. Hiding the panel keeps the editor's
    ''' text, which only New clears.
    ''' </summary>
    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click, ExitToolStripMenuItem1.Click
        Panel7.Hide()
    End Sub

    Private Sub NewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem.Click
        RichTextBox1.Clear()
    End Sub

    Private Sub UndoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UndoToolStripMenuItem.Click
        RichTextBox1.Undo()
    End Sub

    Private Sub RedoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RedoToolStripMenuItem.Click
        RichTextBox1.Redo()
    End Sub

    Private Sub CopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem.Click
        RichTextBox1.Copy()
    End Sub

    Private Sub CutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CutToolStripMenuItem.Click
        RichTextBox1.Cut()
    End Sub

    Private Sub PasteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteToolStripMenuItem.Click
        RichTextBox1.Paste()
    End Sub

    Private Sub FontToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FontToolStripMenuItem.Click
        Dim dialog As New FontDialog
        If dialog.ShowDialog() = DialogResult.OK Then
            ' SelectionFont applies to the selected range, or to the next text typed at the caret
            ' when nothing is selected.
            RichTextBox1.SelectionFont = dialog.Font
        End If
    End Sub

    Private Sub ColorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColorToolStripMenuItem.Click
        Dim dialog As New ColorDialog
        If dialog.ShowDialog() = DialogResult.OK Then
            RichTextBox1.SelectionColor = dialog.Color
        End If
    End Sub

    Private Sub BuildToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BuildToolStripMenuItem.Click
        Dim dialog As New SaveFileDialog
        If dialog.ShowDialog() = DialogResult.OK Then
            ' Only the plain Text is written, so fonts and colours are lost. Passing False
            ' overwrites any existing file of the chosen name.
            My.Computer.FileSystem.WriteAllText(dialog.FileName, RichTextBox1.Text, False)
        End If
    End Sub

    Private Sub PrintToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem2.Click
        Dim document As New Printing.PrintDocument
        ' The handler has to be attached before Print, because Print raises PrintPage for each
        ' page before it returns.
        AddHandler document.PrintPage, AddressOf Document_PrintPage
        document.Print()
    End Sub

    Private Sub Document_PrintPage(ByVal sender As System.Object, ByVal e As Printing.PrintPageEventArgs)
        ' Drawing into MarginBounds wraps the text inside the page margins. Because HasMorePages
        ' stays False, one page is printed and text that doesn't fit is not drawn. The box's own
        ' Font is used, not any per-selection fonts.
        e.Graphics.DrawString(RichTextBox1.Text, RichTextBox1.Font, Brushes.Black, e.MarginBounds)
    End Sub
End Class
