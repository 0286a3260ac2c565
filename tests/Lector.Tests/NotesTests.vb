''' <summary>
''' Opens the notes panel and checks that its text box uses the stored font size. It also checks
''' that saving asks for a path until ToolStripLabel6 holds one, and then writes the notes to that
''' path.
''' </summary>
Public Class NotesTests
    <Fact>
    Public Sub NotesKeepTheFontSizeSettingAndSaveTextWritesTheFile()
        Dim notes = Path.GetTempFileName()
        Using form = Started()
            form.TextToolStripMenuItem.PerformClick()
            Assert.True(InFront(form.Panel6))
            form.RichTextBox3.Text = "first note"
            Assert.Equal(CSng(Settings.Fontsize), form.RichTextBox3.Font.Size)

            Assert.Equal("Save As", DialogOf(AddressOf form.SaveToolStripMenuItem.PerformClick))
            form.ToolStripLabel6.Text = notes
            form.SaveToolStripMenuItem.PerformClick()
            Assert.Equal("first note", File.ReadAllText(notes))
        End Using
    End Sub
End Class
