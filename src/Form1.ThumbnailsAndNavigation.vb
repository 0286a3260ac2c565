' Routes clicks on a grid of thumbnail picture boxes to web pages, and runs the toolbar that
' switches between the overlay panels and the two browser controls. Each thumbnail handler reads
' one line of RichTextBox1 as a URL, so the text box acts as a shared, zero-based list of
' addresses whose line order must match the thumbnails: PictureBoxN reads line index N-1. A
' thumbnail with no image shows a message instead of navigating, and one with an image loads the
' page in WebView22 and raises Panel5 over the other controls. The toolbar buttons push Panel4,
' Panel5 and Panel6 back and then act on WebBrowser1 and WebView21 together, while
' ToolStripButton7 raises Panel4 with RichTextBox1 filling it. Every handler wraps its work in a
' Try whose Catch is empty, so any exception ends the handler silently.
Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' Loads the 22nd line of RichTextBox1 (index 21) into WebView22. The handlers below follow the
    ''' same pattern, changing only the picture box and the line index.
    ''' </summary>
    Private Sub PictureBox22_Click(sender As Object, e As EventArgs) Handles PictureBox22.Click
        Try
            ' IsNothing is true when no image has been assigned, and that case stops at a message
            ' box, leaving WebView22 and the panels as they were.
            If IsNothing(PictureBox22.Image) Then
                MsgBox("Empty!")
            Else
                ' Lines is zero-based, so index 21 is the 22nd line. If the box holds 21 lines or
                ' fewer, the index throws. If the line is not an absolute URI, New Uri throws. In
                ' either case the empty Catch swallows the exception before BringToFront runs, so
                ' Panel5 stays where it was.
                WebView22.Source = New Uri(RichTextBox1.Lines(21))
                ' Panel5 is raised only after the Source assignment succeeds, so a rejected
                ' address leaves the current view in front.
                Panel5.BringToFront()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' PictureBox23 reads index 22, the 23rd line, keeping the rule that the index is one less than
    ''' the box number.
    ''' </summary>
    Private Sub PictureBox23_Click(sender As Object, e As EventArgs) Handles PictureBox23.Click
        Try
            If IsNothing(PictureBox23.Image) Then
                MsgBox("Empty!")
            Else
                WebView22.Source = New Uri(RichTextBox1.Lines(22))
                Panel5.BringToFront()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' PictureBox24 reads index 23.
    ''' </summary>
    Private Sub PictureBox24_Click(sender As Object, e As EventArgs) Handles PictureBox24.Click
        Try
            If IsNothing(PictureBox24.Image) Then
                MsgBox("Empty!")
            Else
                WebView22.Source = New Uri(RichTextBox1.Lines(23))
                Panel5.BringToFront()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The handlers for 28 down to 25 appear in reverse order in the file, yet each still maps to
    ''' its own number minus one: 28 reads index 27.
    ''' </summary>
    Private Sub PictureBox28_Click(sender As Object, e As EventArgs) Handles PictureBox28.Click
        Try
            If IsNothing(PictureBox28.Image) Then
                MsgBox("Empty!")
            Else
                WebView22.Source = New Uri(RichTextBox1.Lines(27))
                Panel5.BringToFront()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' PictureBox27 reads index 26.
    ''' </summary>
    Private Sub PictureBox27_Click(sender As Object, e As EventArgs) Handles PictureBox27.Click
        Try
            If IsNothing(PictureBox27.Image) Then
                MsgBox("Empty!")
            Else
                WebView22.Source = New Uri(RichTextBox1.Lines(26))
                Panel5.BringToFront()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' PictureBox26 reads index 25.
    ''' </summary>
    Private Sub PictureBox26_Click(sender As Object, e As EventArgs) Handles PictureBox26.Click
        Try
            If IsNothing(PictureBox26.Image) Then
                MsgBox("Empty!")
            Else
                WebView22.Source = New Uri(RichTextBox1.Lines(25))
                Panel5.BringToFront()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' PictureBox25 reads index 24, which closes the gap between 24 and 28 so indexes 21 to 59 are
    ''' all covered.
    ''' </summary>
    Private Sub PictureBox25_Click(sender As Object, e As EventArgs) Handles PictureBox25.Click
        Try
            If IsNothing(PictureBox25.Image) Then
                MsgBox("Empty!")
            Else
                WebView22.Source = New Uri(RichTextBox1.Lines(24))
                Panel5.BringToFront()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' PictureBox29 reads index 28, and the ascending order resumes from here.
    ''' </summary>
    Private Sub PictureBox29_Click(sender As Object, e As EventArgs) Handles PictureBox29.Click
        Try
            If IsNothing(PictureBox29.Image) Then
                MsgBox("Empty!")
            Else
                WebView22.Source = New Uri(RichTextBox1.Lines(28))
                Panel5.BringToFront()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' PictureBox30 reads index 29.
    ''' </summary>
    Private Sub PictureBox30_Click(sender As Object, e As EventArgs) Handles PictureBox30.Click
        Try
            If IsNothing(PictureBox30.Image) Then
                MsgBox("Empty!")
            Else
                WebView22.Source = New Uri(RichTextBox1.Lines(29))
                Panel5.BringToFront()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' PictureBox31 reads index 30.
    ''' </summary>
    Private Sub PictureBox31_Click(sender As Object, e As EventArgs) Handles PictureBox31.Click
        Try
            If IsNothing(PictureBox31.Image) Then
                MsgBox("Empty!")
            Else
                WebView22.Source = New Uri(RichTextBox1.Lines(30))
                Panel5.BringToFront()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' PictureBox32 reads index 31.
    ''' </summary>
    Private Sub PictureBox32_Click(sender As Object, e As EventArgs) Handles PictureBox32.Click
        Try
            If IsNothing(PictureBox32.Image) Then
                MsgBox("Empty!")
            Else
                WebView22.Source = New Uri(RichTextBox1.Lines(31))
                Panel5.BringToFront()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' PictureBox33 reads index 32.
    ''' </summary>
    Private Sub PictureBox33_Click(sender As Object, e As EventArgs) Handles PictureBox33.Click
        Try
            If IsNothing(PictureBox33.Image) Then
                MsgBox("Empty!")
            Else
                WebView22.Source = New Uri(RichTextBox1.Lines(32))
                Panel5.BringToFront()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' PictureBox34 reads index 33.
    ''' </summary>
    Private Sub PictureBox34_Click(sender As Object, e As EventArgs) Handles PictureBox34.Click
        Try
            If IsNothing(PictureBox34.Image) Then
                MsgBox("Empty!")
            Else
                WebView22.Source = New Uri(RichTextBox1.Lines(33))
                Panel5.BringToFront()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' PictureBox35 reads index 34.
    ''' </summary>
    Private Sub PictureBox35_Click(sender As Object, e As EventArgs) Handles PictureBox35.Click
        Try
            If IsNothing(PictureBox35.Image) Then
                MsgBox("Empty!")
            Else
                WebView22.Source = New Uri(RichTextBox1.Lines(34))
                Panel5.BringToFront()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' PictureBox36 reads index 35.
    ''' </summary>
    Private Sub PictureBox36_Click(sender As Object, e As EventArgs) Handles PictureBox36.Click
        Try
            If IsNothing(PictureBox36.Image) Then
                MsgBox("Empty!")
            Else
                WebView22.Source = New Uri(RichTextBox1.Lines(35))
                Panel5.BringToFront()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' PictureBox37 reads index 36.
    ''' </summary>
    Private Sub PictureBox37_Click(sender As Object, e As EventArgs) Handles PictureBox37.Click
        Try
            If IsNothing(PictureBox37.Image) Then
                MsgBox("Empty!")
            Else
                WebView22.Source = New Uri(RichTextBox1.Lines(36))
                Panel5.BringToFront()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' PictureBox38 reads index 37.
    ''' </summary>
    Private Sub PictureBox38_Click(sender As Object, e As EventArgs) Handles PictureBox38.Click
        Try
            If IsNothing(PictureBox38.Image) Then
                MsgBox("Empty!")
            Else
                WebView22.Source = New Uri(RichTextBox1.Lines(37))
                Panel5.BringToFront()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' PictureBox39 reads index 38.
    ''' </summary>
    Private Sub PictureBox39_Click(sender As Object, e As EventArgs) Handles PictureBox39.Click
        Try
            If IsNothing(PictureBox39.Image) Then
                MsgBox("Empty!")
            Else
                WebView22.Source = New Uri(RichTextBox1.Lines(38))
                Panel5.BringToFront()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' PictureBox40 reads index 39.
    ''' </summary>
    Private Sub PictureBox40_Click(sender As Object, e As EventArgs) Handles PictureBox40.Click
        Try
            If IsNothing(PictureBox40.Image) Then
                MsgBox("Empty!")
            Else
                WebView22.Source = New Uri(RichTextBox1.Lines(39))
                Panel5.BringToFront()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' PictureBox41 reads index 40.
    ''' </summary>
    Private Sub PictureBox41_Click(sender As Object, e As EventArgs) Handles PictureBox41.Click
        Try
            If IsNothing(PictureBox41.Image) Then
                MsgBox("Empty!")
            Else
                WebView22.Source = New Uri(RichTextBox1.Lines(40))
                Panel5.BringToFront()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' PictureBox42 reads index 41.
    ''' </summary>
    Private Sub PictureBox42_Click(sender As Object, e As EventArgs) Handles PictureBox42.Click
        Try
            If IsNothing(PictureBox42.Image) Then
                MsgBox("Empty!")
            Else
                WebView22.Source = New Uri(RichTextBox1.Lines(41))
                Panel5.BringToFront()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' PictureBox43 reads index 42.
    ''' </summary>
    Private Sub PictureBox43_Click(sender As Object, e As EventArgs) Handles PictureBox43.Click
        Try
            If IsNothing(PictureBox43.Image) Then
                MsgBox("Empty!")
            Else
                WebView22.Source = New Uri(RichTextBox1.Lines(42))
                Panel5.BringToFront()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' PictureBox44 reads index 43.
    ''' </summary>
    Private Sub PictureBox44_Click(sender As Object, e As EventArgs) Handles PictureBox44.Click
        Try
            If IsNothing(PictureBox44.Image) Then
                MsgBox("Empty!")
            Else
                WebView22.Source = New Uri(RichTextBox1.Lines(43))
                Panel5.BringToFront()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' PictureBox45 reads index 44.
    ''' </summary>
    Private Sub PictureBox45_Click(sender As Object, e As EventArgs) Handles PictureBox45.Click
        Try
            If IsNothing(PictureBox45.Image) Then
                MsgBox("Empty!")
            Else
                WebView22.Source = New Uri(RichTextBox1.Lines(44))
                Panel5.BringToFront()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' PictureBox46 reads index 45.
    ''' </summary>
    Private Sub PictureBox46_Click(sender As Object, e As EventArgs) Handles PictureBox46.Click
        Try
            If IsNothing(PictureBox46.Image) Then
                MsgBox("Empty!")
            Else
                WebView22.Source = New Uri(RichTextBox1.Lines(45))
                Panel5.BringToFront()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' PictureBox47 reads index 46.
    ''' </summary>
    Private Sub PictureBox47_Click(sender As Object, e As EventArgs) Handles PictureBox47.Click
        Try
            If IsNothing(PictureBox47.Image) Then
                MsgBox("Empty!")
            Else
                WebView22.Source = New Uri(RichTextBox1.Lines(46))
                Panel5.BringToFront()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' PictureBox48 reads index 47.
    ''' </summary>
    Private Sub PictureBox48_Click(sender As Object, e As EventArgs) Handles PictureBox48.Click
        Try
            If IsNothing(PictureBox48.Image) Then
                MsgBox("Empty!")
            Else
                WebView22.Source = New Uri(RichTextBox1.Lines(47))
                Panel5.BringToFront()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' PictureBox49 reads index 48.
    ''' </summary>
    Private Sub PictureBox49_Click(sender As Object, e As EventArgs) Handles PictureBox49.Click
        Try
            If IsNothing(PictureBox49.Image) Then
                MsgBox("Empty!")
            Else
                WebView22.Source = New Uri(RichTextBox1.Lines(48))
                Panel5.BringToFront()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' PictureBox50 reads index 49.
    ''' </summary>
    Private Sub PictureBox50_Click(sender As Object, e As EventArgs) Handles PictureBox50.Click
        Try
            If IsNothing(PictureBox50.Image) Then
                MsgBox("Empty!")
            Else
                WebView22.Source = New Uri(RichTextBox1.Lines(49))
                Panel5.BringToFront()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' PictureBox51 reads index 50.
    ''' </summary>
    Private Sub PictureBox51_Click(sender As Object, e As EventArgs) Handles PictureBox51.Click
        Try
            If IsNothing(PictureBox51.Image) Then
                MsgBox("Empty!")
            Else
                WebView22.Source = New Uri(RichTextBox1.Lines(50))
                Panel5.BringToFront()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' PictureBox52 reads index 51.
    ''' </summary>
    Private Sub PictureBox52_Click(sender As Object, e As EventArgs) Handles PictureBox52.Click
        Try
            If IsNothing(PictureBox52.Image) Then
                MsgBox("Empty!")
            Else
                WebView22.Source = New Uri(RichTextBox1.Lines(51))
                Panel5.BringToFront()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' PictureBox53 reads index 52.
    ''' </summary>
    Private Sub PictureBox53_Click(sender As Object, e As EventArgs) Handles PictureBox53.Click
        Try
            If IsNothing(PictureBox53.Image) Then
                MsgBox("Empty!")
            Else
                WebView22.Source = New Uri(RichTextBox1.Lines(52))
                Panel5.BringToFront()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' PictureBox54 reads index 53.
    ''' </summary>
    Private Sub PictureBox54_Click(sender As Object, e As EventArgs) Handles PictureBox54.Click
        Try
            If IsNothing(PictureBox54.Image) Then
                MsgBox("Empty!")
            Else
                WebView22.Source = New Uri(RichTextBox1.Lines(53))
                Panel5.BringToFront()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' PictureBox55 reads index 54.
    ''' </summary>
    Private Sub PictureBox55_Click(sender As Object, e As EventArgs) Handles PictureBox55.Click
        Try
            If IsNothing(PictureBox55.Image) Then
                MsgBox("Empty!")
            Else
                WebView22.Source = New Uri(RichTextBox1.Lines(54))
                Panel5.BringToFront()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' PictureBox56 reads index 55.
    ''' </summary>
    Private Sub PictureBox56_Click(sender As Object, e As EventArgs) Handles PictureBox56.Click
        Try
            If IsNothing(PictureBox56.Image) Then
                MsgBox("Empty!")
            Else
                WebView22.Source = New Uri(RichTextBox1.Lines(55))
                Panel5.BringToFront()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' PictureBox57 reads index 56.
    ''' </summary>
    Private Sub PictureBox57_Click(sender As Object, e As EventArgs) Handles PictureBox57.Click
        Try
            If IsNothing(PictureBox57.Image) Then
                MsgBox("Empty!")
            Else
                WebView22.Source = New Uri(RichTextBox1.Lines(56))
                Panel5.BringToFront()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' PictureBox58 reads index 57.
    ''' </summary>
    Private Sub PictureBox58_Click(sender As Object, e As EventArgs) Handles PictureBox58.Click
        Try
            If IsNothing(PictureBox58.Image) Then
                MsgBox("Empty!")
            Else
                WebView22.Source = New Uri(RichTextBox1.Lines(57))
                Panel5.BringToFront()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' PictureBox59 reads index 58.
    ''' </summary>
    Private Sub PictureBox59_Click(sender As Object, e As EventArgs) Handles PictureBox59.Click
        Try
            If IsNothing(PictureBox59.Image) Then
                MsgBox("Empty!")
            Else
                WebView22.Source = New Uri(RichTextBox1.Lines(58))
                Panel5.BringToFront()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' PictureBox60 reads index 59, so RichTextBox1 needs at least 60 lines for every thumbnail to
    ''' find its address.
    ''' </summary>
    Private Sub PictureBox60_Click(sender As Object, e As EventArgs) Handles PictureBox60.Click
        Try
            If IsNothing(PictureBox60.Image) Then
                MsgBox("Empty!")
            Else
                WebView22.Source = New Uri(RichTextBox1.Lines(59))
                Panel5.BringToFront()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Sends WebBrowser1 to whatever text the label holds, and the empty Catch discards any
    ''' exception from Navigate. It has no Handles clause, so it runs only if it is attached with
    ''' AddHandler or called directly.
    ''' </summary>
    Private Sub ToolStripLabel1_TextChanged(sender As Object, e As EventArgs)
        Try
            WebBrowser1.Navigate(ToolStripLabel1.Text)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Steps both browser controls back one page after pushing the three overlay panels behind the
    ''' form's other controls.
    ''' </summary>
    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        Try
            ' Each SendToBack moves a panel to the bottom of the z-order, so Panel6, sent last,
            ' ends up lowest of the three.
            Panel4.SendToBack()
            Panel5.SendToBack()
            Panel6.SendToBack()
            ' WebBrowser1 and WebView21 keep separate histories, so each one is stepped back on
            ' its own. WebBrowser.GoBack returns False rather than throwing when there is no
            ' earlier page.
            WebBrowser1.GoBack()
            WebView21.GoBack()

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors the back button: the same panel reset, then each browser moves one page forward in
    ''' its own history.
    ''' </summary>
    Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs) Handles ToolStripButton2.Click
        Try
            Panel4.SendToBack()
            Panel5.SendToBack()
            Panel6.SendToBack()
            WebBrowser1.GoForward()
            WebView21.GoForward()

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' ButtonClick is the event a ToolStripSplitButton raises for its button part, so opening its
    ''' drop-down does not run this handler.
    ''' </summary>
    Private Sub ToolStripButton3_Click(sender As Object, e As EventArgs) Handles ToolStripButton3.ButtonClick
        Try
            Panel4.SendToBack()
            Panel5.SendToBack()
            Panel6.SendToBack()
            ' Both browsers load the saved Startsida setting. WebBrowser1 goes first, so if the
            ' setting is not an absolute URI, New Uri throws only after WebBrowser1 has already
            ' navigated, and WebView21 stays on its current page.
            WebBrowser1.Navigate(My.Settings.Startsida)
            WebView21.Source = New Uri(My.Settings.Startsida)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Only pushes the three panels back, with no browser call, so the click simply uncovers the
    ''' controls behind them.
    ''' </summary>
    Private Sub ToolStripButton5_Click(sender As Object, e As EventArgs) Handles ToolStripButton5.Click
        Try
            Panel4.SendToBack()
            Panel5.SendToBack()
            Panel6.SendToBack()

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Does the same panel reset as ToolStripButton5 and nothing else.
    ''' </summary>
    Private Sub ToolStripButton6_Click(sender As Object, e As EventArgs) Handles ToolStripButton6.Click
        Try
            Panel4.SendToBack()
            Panel5.SendToBack()
            Panel6.SendToBack()

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Shows the RichTextBox1 address list on Panel4. The other two panels go back first and Panel4
    ''' then comes forward, so Panel4 ends up in front whatever the earlier stacking was.
    ''' </summary>
    Private Sub ToolStripButton7_Click(sender As Object, e As EventArgs) Handles ToolStripButton7.Click
        Try
            Panel6.SendToBack()
            Panel5.SendToBack()
            Panel4.BringToFront()
            ' Fill docking stretches Panel4 over its parent and RichTextBox1 over its own parent,
            ' so the text box covers the whole panel area when it sits inside Panel4.
            Panel4.Dock = DockStyle.Fill
            RichTextBox1.Dock = DockStyle.Fill
        Catch ex As Exception

        End Try
    End Sub

End Class
