''' <summary>
''' Drives the image list in RichTextBox1 through the form's menus and buttons and checks the
''' gallery it feeds. One test fills the thumbnails from the list, opens one in WebView22, and then
''' clears everything. Another saves the list to the path in ToolStripLabel5, reloads it, and checks
''' which dialog each save case raises. The third checks that the clean button shows only while the
''' list holds text, and that it cuts query strings.
''' </summary>
Public Class GalleryTests
    <Fact>
    Public Sub ClipBoardFillsTheThumbnailsAndAThumbnailOpensItsImage()
        Dim red = Picture(Color.Red), blue = Picture(Color.Blue)
        Using form = Started()
            form.RichTextBox1.Text = red & vbLf & blue & "?w=200"
            form.ClipBoardToolStripMenuItem.PerformClick()

            Assert.Equal(300, form.Panel2.Width)
            Assert.Equal(red, form.PictureBox1.ImageLocation)
            ' Line two carries a ?w=200 query, yet both the thumbnail and the opened address
            ' expect the bare link, so the query is gone by the time the list feeds the gallery.
            Assert.Equal(blue, form.PictureBox2.ImageLocation)
            Assert.True(Within(5, Function() form.PictureBox2.Image IsNot Nothing))
            Raise(form.PictureBox2, "OnClick", EventArgs.Empty)
            Assert.Equal(New Uri(blue), form.WebView22.Source)
            Assert.True(InFront(form.Panel5))

            form.ToolStripButton23.PerformClick()
            Assert.Equal("", form.RichTextBox1.Text)
            Assert.Null(form.PictureBox1.Image)
            Assert.Null(form.PictureBox2.Image)
            Assert.Equal(0, form.Panel2.Width)
        End Using
    End Sub

    <Fact>
    Public Sub SaveListWritesTheLabelsPathAndReloadReadsItBack()
        Dim red = Picture(Color.Red), list = Path.GetTempFileName()
        Using form = Started()
            form.ToolStripLabel5.Text = list
            form.RichTextBox1.Text = red & vbLf & "second"
            form.ToolStripSplitButton2.PerformButtonClick()
            Assert.Equal({red, "second"}, File.ReadAllLines(list))

            form.RichTextBox1.Text = "changed"
            form.ToolStripButton25.PerformClick()
            Assert.Equal({red, "second"}, form.RichTextBox1.Lines)
            Assert.Equal(red, form.PictureBox1.ImageLocation)

            form.ToolStripLabel5.Text = ""
            ' An empty label means no path is known, so the expected dialog is the Save As box
            ' rather than a direct write.
            Assert.Equal("Save As", DialogOf(AddressOf form.SaveToolStripMenuItem1.PerformClick))
            ' A folder cannot be written as a file; the error comes in a message box, which has no title.
            form.ToolStripLabel5.Text = Path.GetTempPath()
            Assert.Equal("", DialogOf(AddressOf form.SaveToolStripMenuItem1.PerformClick))
        End Using
    End Sub

    <Fact>
    Public Sub CleanShowsOnlyWhileTheListHoldsTextAndCutsQueries()
        Using form = Started()
            Assert.False(form.ToolStripButton8.Available)
            form.RichTextBox1.Text = "http://localhost/a.jpg?w=200" & vbLf & "http://localhost/b.jpg"
            Assert.True(form.ToolStripButton8.Available)
            form.ToolStripButton8.PerformClick()
            Assert.Equal({"http://localhost/a.jpg", "http://localhost/b.jpg"}, form.RichTextBox1.Lines)
            form.RichTextBox1.Clear()
            Assert.False(form.ToolStripButton8.Available)
        End Using
    End Sub
End Class
