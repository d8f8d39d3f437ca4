<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuStrip2 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.IMozileBrowserToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ComputerToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.PrintToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripButton10 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton11 = New System.Windows.Forms.ToolStripButton()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.WebBrowser2 = New System.Windows.Forms.WebBrowser()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.AxWindowsMediaPlayer1 = New NorlaVex.AxWMPLib.AxWindowsMediaPlayer()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.MenuStrip4 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BuildToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UndoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RedoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.FontToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ColorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.MenuStrip2.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.MenuStrip4.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip2
        '
        Me.MenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem1, Me.ToolStripButton6, Me.ToolStripButton7, Me.ToolStripButton8, Me.ToolStripButton9, Me.ToolStripTextBox2, Me.ToolStripButton10, Me.ToolStripButton11})
        '
        'FileToolStripMenuItem1
        '
        Me.FileToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IMozileBrowserToolStripMenuItem1, Me.ComputerToolStripMenuItem1, Me.ToolStripSeparator1, Me.PrintToolStripMenuItem1, Me.ToolStripSeparator2, Me.CloseToolStripMenuItem})
        Me.FileToolStripMenuItem1.Text = "File"
        '
        'IMozileBrowserToolStripMenuItem1
        '
        Me.IMozileBrowserToolStripMenuItem1.Text = "IMozile Browser"
        '
        'ComputerToolStripMenuItem1
        '
        Me.ComputerToolStripMenuItem1.Text = "Computer"
        '
        'PrintToolStripMenuItem1
        '
        Me.PrintToolStripMenuItem1.Text = "Print"
        '
        'CloseToolStripMenuItem
        '
        Me.CloseToolStripMenuItem.Text = "Close"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.Text = "Home"
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.Text = "Back"
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.Text = "Forward"
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.Text = "Refresh"
        '
        'ToolStripTextBox2
        '
        Me.ToolStripTextBox2.Size = New System.Drawing.Size(300, 23)
        '
        'ToolStripButton10
        '
        Me.ToolStripButton10.Text = "Go"
        '
        'ToolStripButton11
        '
        Me.ToolStripButton11.Text = "Stop"
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.WebBrowser2)
        Me.Panel6.Location = New System.Drawing.Point(150, 350)
        Me.Panel6.Size = New System.Drawing.Size(820, 320)
        Me.Panel6.Visible = False
        '
        'WebBrowser2
        '
        Me.WebBrowser2.Dock = System.Windows.Forms.DockStyle.Fill
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.AxWindowsMediaPlayer1)
        Me.Panel5.Controls.Add(Me.Button4)
        Me.Panel5.Controls.Add(Me.Button21)
        Me.Panel5.Location = New System.Drawing.Point(150, 40)
        Me.Panel5.Size = New System.Drawing.Size(400, 300)
        Me.Panel5.Visible = False
        '
        'AxWindowsMediaPlayer1
        '
        Me.AxWindowsMediaPlayer1.Location = New System.Drawing.Point(3, 3)
        Me.AxWindowsMediaPlayer1.Size = New System.Drawing.Size(394, 250)
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(3, 260)
        Me.Button4.Size = New System.Drawing.Size(75, 30)
        Me.Button4.Text = "Open"
        '
        'Button21
        '
        Me.Button21.Location = New System.Drawing.Point(84, 260)
        Me.Button21.Size = New System.Drawing.Size(75, 30)
        Me.Button21.Text = "Close"
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.Label8)
        Me.Panel7.Controls.Add(Me.Button22)
        Me.Panel7.Controls.Add(Me.MenuStrip4)
        Me.Panel7.Controls.Add(Me.RichTextBox1)
        Me.Panel7.Location = New System.Drawing.Point(560, 40)
        Me.Panel7.Size = New System.Drawing.Size(410, 300)
        Me.Panel7.Visible = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(3, 6)
        Me.Label8.Text = "Work"
        '
        'Button22
        '
        Me.Button22.Location = New System.Drawing.Point(332, 0)
        Me.Button22.Size = New System.Drawing.Size(75, 25)
        Me.Button22.Text = "Close"
        '
        'MenuStrip4
        '
        Me.MenuStrip4.Dock = System.Windows.Forms.DockStyle.None
        Me.MenuStrip4.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem2, Me.EditToolStripMenuItem})
        Me.MenuStrip4.Location = New System.Drawing.Point(0, 26)
        Me.MenuStrip4.Size = New System.Drawing.Size(410, 24)
        '
        'FileToolStripMenuItem2
        '
        Me.FileToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem, Me.PrintToolStripMenuItem2, Me.BuildToolStripMenuItem, Me.ExitToolStripMenuItem1})
        Me.FileToolStripMenuItem2.Text = "File"
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.Text = "New"
        '
        'PrintToolStripMenuItem2
        '
        Me.PrintToolStripMenuItem2.Text = "Print"
        '
        'BuildToolStripMenuItem
        '
        Me.BuildToolStripMenuItem.Text = "Build"
        '
        'ExitToolStripMenuItem1
        '
        Me.ExitToolStripMenuItem1.Text = "Exit"
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UndoToolStripMenuItem, Me.RedoToolStripMenuItem, Me.ToolStripSeparator3, Me.FontToolStripMenuItem, Me.ColorToolStripMenuItem, Me.ToolStripSeparator4, Me.CopyToolStripMenuItem, Me.CutToolStripMenuItem, Me.PasteToolStripMenuItem})
        Me.EditToolStripMenuItem.Text = "Edit"
        '
        'UndoToolStripMenuItem
        '
        Me.UndoToolStripMenuItem.Text = "Undo"
        '
        'RedoToolStripMenuItem
        '
        Me.RedoToolStripMenuItem.Text = "Rendo"
        '
        'FontToolStripMenuItem
        '
        Me.FontToolStripMenuItem.Text = "Front"
        '
        'ColorToolStripMenuItem
        '
        Me.ColorToolStripMenuItem.Text = "Color"
        '
        'CopyToolStripMenuItem
        '
        Me.CopyToolStripMenuItem.Text = "Copy"
        '
        'CutToolStripMenuItem
        '
        Me.CutToolStripMenuItem.Text = "Cut"
        '
        'PasteToolStripMenuItem
        '
        Me.PasteToolStripMenuItem.Text = "Pease"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(0, 52)
        Me.RichTextBox1.Size = New System.Drawing.Size(410, 248)
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(12, 40)
        Me.Button14.Size = New System.Drawing.Size(120, 40)
        Me.Button14.Text = "IMozile Browser"
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(12, 90)
        Me.Button17.Size = New System.Drawing.Size(120, 40)
        Me.Button17.Text = "Media Player"
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(12, 140)
        Me.Button18.Size = New System.Drawing.Size(120, 40)
        Me.Button18.Text = "Work"
        '
        'Button19
        '
        Me.Button19.Location = New System.Drawing.Point(12, 190)
        Me.Button19.Size = New System.Drawing.Size(120, 40)
        Me.Button19.Text = "Computer"
        '
        'Button20
        '
        Me.Button20.Location = New System.Drawing.Point(12, 240)
        Me.Button20.Size = New System.Drawing.Size(120, 40)
        Me.Button20.Text = "Shut down"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 650)
        Me.Label1.Text = "Start"
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 680)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button20)
        Me.Controls.Add(Me.Button19)
        Me.Controls.Add(Me.Button18)
        Me.Controls.Add(Me.Button17)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.MenuStrip2)
        Me.MainMenuStrip = Me.MenuStrip2
        Me.Text = "Galvanor OS 2X Work"
        Me.MenuStrip2.ResumeLayout(False)
        Me.MenuStrip2.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.MenuStrip4.ResumeLayout(False)
        Me.MenuStrip4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents IMozileBrowserToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ComputerToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PrintToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents AxWindowsMediaPlayer1 As NorlaVex.AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ToolStripButton7 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton8 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton9 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripTextBox2 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripButton10 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton11 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents MenuStrip2 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents MenuStrip4 As System.Windows.Forms.MenuStrip
    Friend WithEvents NewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BuildToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UndoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RedoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FontToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WebBrowser2 As System.Windows.Forms.WebBrowser
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
End Class
