''' <summary>
''' Types text into the address box and presses Enter, then checks three outcomes: a sum is replaced
''' by its result, a www address opens in WebView21 and is added to the box's list, and any other
''' text leaves the box, the browser and the list as they were.
''' </summary>
Public Class AddressBoxTests
    Private Shared Sub Enter(form As Global.Lector.Form1, text As String)
        form.ToolStripComboBox1.Text = text
        Raise(form.ToolStripComboBox1.ComboBox, "OnKeyDown", New KeyEventArgs(Keys.Enter))
    End Sub

    <Fact>
    Public Sub EnterOnASumShowsItsValue()
        Using form = Started()
            Enter(form, "3x4")
            ' The expected value reads x as multiplication, so 3 times 4 gives 12.
            Assert.Equal("12", form.ToolStripComboBox1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub EnterOnAWwwAddressOpensItAndRemembersIt()
        Using form = Started()
            Enter(form, "www.example.org")
            Assert.Equal(New Uri("http://www.example.org"), form.WebView21.Source)
            Assert.Contains("www.example.org", form.ToolStripComboBox1.Items.Cast(Of String)())
        End Using
    End Sub

    <Fact>
    Public Sub EnterOnOtherTextLeavesItAndTheBrowserAlone()
        Using form = Started()
            Dim before = form.WebView21.Source
            Enter(form, "cats")
            Assert.Equal("cats", form.ToolStripComboBox1.Text)
            Assert.Equal(before, form.WebView21.Source)
            Assert.Empty(form.ToolStripComboBox1.Items)
        End Using
    End Sub
End Class
