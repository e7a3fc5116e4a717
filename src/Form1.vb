Imports System.IO
Public Class Form1

    Private Sub RedToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles RedToolStripMenuItem.Click

        ' ForeColor recolours all the text in the box, not just a selection. It only changes the
        ' display, since Save writes the plain Text.
        RichTextBox1.ForeColor = Color.Red

    End Sub

    Private Sub BlueToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles BlueToolStripMenuItem.Click

        RichTextBox1.ForeColor = Color.Blue

    End Sub

    Private Sub GreenToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles GreenToolStripMenuItem.Click

        RichTextBox1.ForeColor = Color.Green

    End Sub

    Private Sub BlackToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles BlackToolStripMenuItem.Click

        RichTextBox1.ForeColor = Color.Black

    End Sub

    Private Sub SaveToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SaveToolStripMenuItem.Click

        ' Cancelling the dialog returns before any file is opened, so nothing on disk is touched.
        If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then
            Return
        End If
        Dim writer As StreamWriter
        ' ".html" is added unless the chosen name already ends in it, so "page" and "page.html"
        ' both save as "page.html".
        writer = New StreamWriter(If(SaveFileDialog1.FileName.EndsWith(".html", StringComparison.OrdinalIgnoreCase), SaveFileDialog1.FileName, SaveFileDialog1.FileName + ".html"))
        ' The StreamWriter constructor above replaces any existing file of that name. Only the
        ' plain Text is written, so colour choices never reach the file.
        writer.Write(RichTextBox1.Text)
        ' Close flushes the writer's buffered text to disk and releases the file; without it the
        ' saved file could be left empty or locked.
        writer.Close()

    End Sub

    Private Sub HelpToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles HelpToolStripMenuItem.Click

        MsgBox("just type in the html code go to main and click save and save the html file wherever you want")

    End Sub

    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()

    End Sub

    Private Sub Header1ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles Header1ToolStripMenuItem.Click

        ' Each snippet is appended at the very end, whatever the caret position, and ends with
        ' vbCrLf so the next insert starts on its own line. For example, Header1 then Bold gives
        ' "<h1>your text here</h1>", a line break, "<b>your text here</b>", and a line break.
        RichTextBox1.Text = RichTextBox1.Text + "<h1>your text here</h1>" + vbCrLf

    End Sub

    Private Sub BoldToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles BoldToolStripMenuItem.Click

        RichTextBox1.Text = RichTextBox1.Text + "<b>your text here</b>" + vbCrLf

    End Sub

    Private Sub Header2ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles Header2ToolStripMenuItem.Click

        RichTextBox1.Text = RichTextBox1.Text + "<h2>your text here</h2>" + vbCrLf

    End Sub

    Private Sub PictureToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PictureToolStripMenuItem.Click

        ' The doubled quotes inside the literal become single quote characters, so the box
        ' receives <img src="your picture here">.
        RichTextBox1.Text = RichTextBox1.Text + "<img src=""your picture here"">" + vbCrLf

    End Sub
End Class
