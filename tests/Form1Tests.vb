' One test a job of Form1, clicking its menu items as a user would.
Public Class Form1Tests

    ' Answers the next modal dialog (SaveFileDialog, MsgBox) from a timer started before the click:
    ' hands it to seen, then presses its AcceptButton, or its CancelButton when accept is False.
    Private Shared Sub AnswerDialog(accept As Boolean, Optional seen As Action(Of Form) = Nothing)
        ' The tick only runs while a message loop is pumping, and the modal dialog's own loop
        ' pumps it. So the timer must start before the click that opens the dialog.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                Dim dialog As Form = Application.OpenForms(Application.OpenForms.Count - 1)
                ' While the editor is still the topmost open form, the dialog has not appeared
                ' yet, so the timer keeps ticking and checks again.
                If TypeOf dialog Is HTMLEditier.Form1 Then Return
                ' Stopping first means the timer answers exactly one dialog; the next dialog needs
                ' a fresh AnswerDialog call.
                timer.Stop()
                If seen IsNot Nothing Then seen(dialog)
                CType(If(accept, dialog.AcceptButton, dialog.CancelButton), Button).PerformClick()
            End Sub
        timer.Start()
    End Sub

    <Fact>
    Public Sub StartShowsForm1WithItsIcon()
        Dim visible As Boolean
        Dim icon As Icon = Nothing
        ' The timer is armed before the entry point runs, because that call does not return while
        ' the form is open. The tick reads the shown form's state and closes it, which lets the
        ' test go on.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                timer.Stop()
                Dim shown As Form = Application.OpenForms.OfType(Of HTMLEditier.Form1)().Single()
                visible = shown.Visible
                icon = shown.Icon
                shown.Close()
            End Sub
        timer.Start()
        ' The entry point is invoked with no arguments, just as starting the program would do.
        GetType(HTMLEditier.Form1).Assembly.EntryPoint.Invoke(Nothing, Nothing)
        Assert.True(visible)
        Assert.Equal(New Size(16, 16), icon.Size)
    End Sub

    <Fact>
    Public Sub SaveWritesTheTextToTheChosenNameEndingInHtml()
        ' A folder of its own: Mono's dialog can stall making thumbnails of images it lists.
        Dim folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))).FullName
        Dim page As String = Path.Combine(folder, "page")
        Using form As New HTMLEditier.Form1()
            form.Show()
            form.RichTextBox1.Text = "<p>hello</p>"
            form.SaveFileDialog1.FileName = page
            ' Cancelling must write nothing, and the check below relies on the ".html" ending the
            ' save adds.
            AnswerDialog(False)
            form.SaveToolStripMenuItem.PerformClick()
            Assert.False(File.Exists(page + ".html"))
            ' Accepting with the name "page" is expected to produce "page.html".
            AnswerDialog(True)
            form.SaveToolStripMenuItem.PerformClick()
            ' A name that already ends in ".html" should be saved as "page2.html", not
            ' "page2.html.html".
            form.SaveFileDialog1.FileName = page + "2.html"
            AnswerDialog(True)
            form.SaveToolStripMenuItem.PerformClick()
        End Using
        ' The files are read only after the form is disposed.
        Assert.Equal("<p>hello</p>", File.ReadAllText(page + ".html"))
        Assert.Equal("<p>hello</p>", File.ReadAllText(page + "2.html"))
        Directory.Delete(folder, True)
    End Sub

    <Fact>
    Public Sub ExitClosesTheWindow()
        ' There is no Using block here, because the Exit item itself is expected to dispose the
        ' form.
        Dim form As New HTMLEditier.Form1()
        form.Show()
        form.ExitToolStripMenuItem.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub TextColorSetsTheBoxColour()
        Using form As New HTMLEditier.Form1()
            ' The colour items are clicked without showing the form, and each click replaces the
            ' previous colour.
            form.RedToolStripMenuItem.PerformClick()
            Assert.Equal(Color.Red, form.RichTextBox1.ForeColor)
            form.BlueToolStripMenuItem.PerformClick()
            Assert.Equal(Color.Blue, form.RichTextBox1.ForeColor)
            form.GreenToolStripMenuItem.PerformClick()
            Assert.Equal(Color.Green, form.RichTextBox1.ForeColor)
            form.BlackToolStripMenuItem.PerformClick()
            Assert.Equal(Color.Black, form.RichTextBox1.ForeColor)
        End Using
    End Sub

    <Fact>
    Public Sub HelpShowsItsMessage()
        Dim message As Object = Nothing
        Using form As New HTMLEditier.Form1()
            form.Show()
            ' Mono's message box draws its text itself and keeps it in the field msgbox_text.
            AnswerDialog(True, Sub(dialog) message = dialog.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(dialog))
            form.HelpToolStripMenuItem.PerformClick()
        End Using
        ' The message is asserted after the form is gone; the dialog callback captured it during
        ' the click.
        Assert.Equal("just type in the html code go to main and click save and save the html file wherever you want", message)
    End Sub

    <Fact>
    Public Sub SnippetsAppendAtTheEnd()
        Using form As New HTMLEditier.Form1()
            form.RichTextBox1.Text = "<p>hello</p>"
            ' Each snippet is added after the existing text and ends with vbCrLf, so "<h1>" joins
            ' "<p>hello</p>" directly and the later snippets each start on a new line.
            form.Header1ToolStripMenuItem.PerformClick()
            form.BoldToolStripMenuItem.PerformClick()
            form.Header2ToolStripMenuItem.PerformClick()
            form.PictureToolStripMenuItem.PerformClick()
            Assert.Equal("<p>hello</p><h1>your text here</h1>" + vbCrLf + "<b>your text here</b>" + vbCrLf +
                         "<h2>your text here</h2>" + vbCrLf + "<img src=""your picture here"">" + vbCrLf, form.RichTextBox1.Text)
        End Using
    End Sub
End Class
