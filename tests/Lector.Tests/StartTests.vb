''' <summary>
''' Checks the form's state right after start and how the view switches. It looks at which panel is
''' in front, the address labels, the timer, and the width of Panel2.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub StartShowsTheHomepageInTheBrowserWithTheGalleryHidden()
        Using form = Started()
            Assert.Equal(New Uri(Settings.Homepage), form.WebView21.Source)
            Assert.Equal("url:", form.ToolStripLabel1.Text)
            Assert.Equal(Settings.Sista, form.ToolStripLabel5.Text)
            Assert.Equal("Saved:" & Settings.Sista, form.ToolStripLabel7.Text)
            Assert.Equal(0, form.Panel2.Width)
            Assert.True(InFront(form.Panel3))
            Assert.True(form.Timer1.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub LinksGalleryAndEveryBrowserButtonSwitchTheView()
        Using form = Started()
            ' Each listed button must bring Panel3 back to the front after ToolStripButton7 has
            ' raised the link list in Panel4. ToolStripButton5 and ToolStripButton6 do this by
            ' sending Panel4, Panel5 and Panel6 to the back.
            For Each browser In {form.ToolStripButton5, form.ToolStripButton6, form.ToolStripButton11, form.ToolStripButton15,
                                 form.ToolStripButton17, form.ToolStripButton27, form.ToolStripButton28, form.ToolStripButton29,
                                 form.ToolStripButton31, form.ToolStripButton32, form.ToolStripButton33}
                form.ToolStripButton7.PerformClick()
                Assert.True(InFront(form.Panel4))
                browser.PerformClick()
                Assert.True(InFront(form.Panel3))
            Next
            form.TextToolStripMenuItem.PerformClick()
            Assert.True(InFront(form.Panel6))
            Raise(form.WebView21, "OnClick", EventArgs.Empty)
            Assert.True(InFront(form.Panel3))
            form.SetupToolStripMenuItem.PerformClick()
            form.ToolStripButton28.PerformClick()
            Assert.True(InFront(form.Panel3))

            ' Panel2 opens at 300 pixels wide and closes back to zero.
            form.ToolStripButton13.PerformClick()
            Assert.Equal(300, form.Panel2.Width)
            form.ToolStripButton14.PerformClick()
            Assert.Equal(0, form.Panel2.Width)
        End Using
    End Sub
End Class
