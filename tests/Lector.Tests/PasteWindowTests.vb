''' <summary>
''' Checks the window that comes up when text is copied. Button2 empties the clipboard and closes
''' the window, and ToolStripButton18 closes it without touching the notes. Button1 puts a copied
''' image link in the list and gallery, but puts other text in the notes.
''' </summary>
Public Class PasteWindowTests
    <Fact>
    Public Sub CopiedTextRaisesThePasteWindowAndCancelOrClearClosesIt()
        Using form = Started()
            Clipboard.SetText("a copied note")
            Assert.True(Within(4, Function() InFront(form.Panel7)))
            form.Button2.PerformClick()
            Assert.False(Clipboard.ContainsText())
            Assert.False(InFront(form.Panel7))
            ' Once the clipboard holds no text, the window must stay down rather than come back on
            ' a later check.
            Assert.False(Within(2, Function() InFront(form.Panel7)))

            form.RichTextBox3.Text = "my notes"
            Clipboard.SetText("another copy")
            Assert.True(Within(4, Function() InFront(form.Panel7)))
            form.ToolStripButton18.PerformClick()
            Assert.False(InFront(form.Panel7))
            Assert.Equal("my notes", form.RichTextBox3.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AddPutsImageLinksInTheListAndOtherTextInTheNotes()
        Dim red = Picture(Color.Red)
        Using form = Started()
            Clipboard.SetText(red)
            form.Button1.PerformClick()
            Assert.Equal(red, form.RichTextBox1.Lines(0))
            Assert.Equal(red, form.PictureBox1.ImageLocation)

            Clipboard.SetText("a copied note")
            form.Button1.PerformClick()
            Assert.Contains("a copied note", form.RichTextBox3.Text)
            ' A single non-empty line means the note text did not also land in the list.
            Assert.Equal(1, form.RichTextBox1.Lines.Count(Function(line) line.Length > 0))
            Assert.False(Clipboard.ContainsText())
        End Using
    End Sub
End Class
