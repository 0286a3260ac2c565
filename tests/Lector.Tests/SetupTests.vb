''' <summary>
''' Checks the setup panel's two save buttons and the toolbar buttons that use the stored values.
''' xUnit makes a new instance for each test and disposes it afterwards, so the fields hold both
''' settings from before the test and Dispose saves them back.
''' </summary>
Public Class SetupTests
    Implements IDisposable

    Private ReadOnly startsida As String = Settings.Startsida
    Private ReadOnly homepage As String = Settings.Homepage

    Public Sub Dispose() Implements IDisposable.Dispose
        Settings.Startsida = startsida
        Settings.Homepage = homepage
        Settings.Save()
    End Sub

    <Fact>
    Public Sub StartPageIsStoredAndOnlyHomesButtonPartGoesThere()
        Dim fontsize = Settings.Fontsize
        Using form = Started()
            form.SetupToolStripMenuItem.PerformClick()
            Assert.Equal(Settings.Startsida, form.TextBox1.Text)
            Assert.True(InFront(form.Panel8))
            form.TextBox1.Text = "http://localhost:8080/start.html"
            form.Button3.PerformClick()
            Assert.False(InFront(form.Panel8))
            ' Reload reads the stored values back, so this shows that Button3 really saved the
            ' start page and left Fontsize as it was.
            Settings.Reload()
            Assert.Equal("http://localhost:8080/start.html", Settings.Startsida)
            Assert.Equal(fontsize, Settings.Fontsize)

            Dim before = form.WebView21.Source
            ' ToolStripButton3's start-page handler listens to ButtonClick, so PerformClick leaves
            ' WebView21 where it was, while PerformButtonClick navigates.
            form.ToolStripButton3.PerformClick()
            Assert.Equal(before, form.WebView21.Source)
            form.ToolStripButton3.PerformButtonClick()
            Assert.Equal(New Uri("http://localhost:8080/start.html"), form.WebView21.Source)
        End Using
    End Sub

    <Fact>
    Public Sub HomepageIsStoredAndSearchAppendsTheAddressBox()
        Using form = Started()
            form.SetupToolStripMenuItem.PerformClick()
            form.TextBox1.Text = "http://localhost:8080/find?q="
            form.Button4.PerformClick()
            Assert.Equal("http://localhost:8080/find?q=", Settings.Homepage)

            form.ToolStripComboBox1.Text = "cats"
            form.ToolStripButton12.PerformClick()
            Assert.Equal(New Uri("http://localhost:8080/find?q=cats"), form.WebView21.Source)
        End Using
    End Sub
End Class
