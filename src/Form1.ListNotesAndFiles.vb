' Manages two stores of text on this form: a list of image links in RichTextBox1, whose lines
' become thumbnails, and free notes in RichTextBox3. Text copied to the clipboard makes Timer1
' bring up the Panel7 prompt, and Button1 sends image-like text to the list and everything else to
' the notes. ClipBoardToolStripMenuItem then trims each link at its first "?" and loads the first
' 60 lines into PictureBox1 to PictureBox60. The open and save handlers keep the current paths in
' ToolStripLabel5 for the list and ToolStripLabel6 for the notes; the plain Save handlers fall
' back to Save as when that label is not a rooted path. Views change by sending Panel4 to Panel6
' back and by setting Panel2's width, and most handlers swallow exceptions, so a failing step
' silently ends the rest of its handler.
Imports System.Drawing.Imaging
Imports System.Security.Cryptography.X509Certificates
Imports System.Drawing.Printing
Imports System.IO
Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' Cleans the link list in place. Each line is cut at its first "?", so "a.jpg?w=200" keeps
    ''' "a.jpg", and a line that starts with "?" becomes empty. The whole array is written back with
    ''' one assignment after the loop.
    ''' </summary>
    Private Sub ToolStripButton8_Click(sender As Object, e As EventArgs) Handles ToolStripButton8.Click
        Try
            Dim word As String = "?"
            Dim lines() As String = RichTextBox1.Lines
            For index As Integer = 0 To lines.GetUpperBound(0)
                If lines(index).Contains(word) Then
                    lines(index) = lines(index).Substring(0, lines(index).IndexOf(word))
                End If
            Next
            RichTextBox1.Lines = lines

        Catch ex As Exception
        End Try

        Try

            Dim pos As Integer
            ' Find returns -1 when no blank-line pair exists; otherwise the pair is only selected
            ' and the text stays unchanged.
            pos = RichTextBox1.Find(vbCrLf & vbCrLf)
            If Not pos = -1 Then
                RichTextBox1.Select(pos, (vbCrLf & vbCrLf).Length)
            End If
            If RichTextBox1.Text.StartsWith("http://") Then

            Else

                ' Whitespace-only lines are removed: "a", "", "  ", "b" becomes "a", "b".
                RichTextBox1.Lines = RichTextBox1.Lines.Where(Function(line) Not String.IsNullOrWhiteSpace(line)).ToArray()

                Dim originalList As List(Of String) = RichTextBox1.Lines.ToList()
                For index As Integer = originalList.Count - 1 To 1 Step -1
                    If (originalList(index) = String.Empty) AndAlso (originalList(index - 0) = String.Empty) Then
                        originalList.RemoveAt(index)
                    End If
                Next
            End If
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Stores the URI in DocumentName, which is the only way it reaches PrintPageHandler; that
    ''' handler reads it back from the sender.
    ''' </summary>
    Private Sub PrintWebView2Image(imageUri As String)
        Try
            Dim printDlg As New PrintDialog()
            If printDlg.ShowDialog() = DialogResult.OK Then
                Dim printDoc As New System.Drawing.Printing.PrintDocument()
                ' Copying PrinterSettings carries the printer, copies and page range chosen in the
                ' dialog into the document.
                printDoc.PrinterSettings = printDlg.PrinterSettings
                printDoc.DocumentName = imageUri
                AddHandler printDoc.PrintPage, AddressOf PrintPageHandler
                ' PrintPageHandler does the page drawing, and nothing prints unless the dialog
                ' returns OK. Unlike most other handlers, errors here are shown to the user.
                printDoc.Print()
            End If
        Catch ex As Exception
            MessageBox.Show("An error occurred while printing the image: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Downloads the image bytes from the URI in DocumentName when the page is printed, decodes
    ''' them through a MemoryStream and stretches the picture to the margin rectangle, so its shape
    ''' follows the margins rather than the image. HasMorePages stays False, so the job is one page.
    ''' A failed download throws out of Print and reaches the message box in PrintWebView2Image.
    ''' </summary>
    Private Sub PrintPageHandler(sender As Object, e As PrintPageEventArgs)
        Using client As New Net.WebClient(), picture As Image = Image.FromStream(New MemoryStream(client.DownloadData(DirectCast(sender, PrintDocument).DocumentName)))
            e.Graphics.DrawImage(picture, e.MarginBounds)
        End Using
    End Sub

    Private Sub ToolStripButton13_Click(sender As Object, e As EventArgs) Handles ToolStripButton13.Click
        Try
            ' Sending the three overlay panels back reveals what lies under them; many handlers
            ' here begin this way.
            Panel4.SendToBack()
            Panel5.SendToBack()
            Panel6.SendToBack()
            ' ToolStripButton4 runs first, so the "?" trim below works on the list as that handler
            ' leaves it.
            ToolStripButton4.PerformClick()
            Dim word As String = "?"
            Dim lines() As String = RichTextBox1.Lines
            For index As Integer = 0 To lines.GetUpperBound(0)
                If lines(index).Contains(word) Then
                    lines(index) = lines(index).Substring(0, lines(index).IndexOf(word))
                End If
            Next
            RichTextBox1.Lines = lines
            ' A width of 300 opens the side panel; ToolStripButton14 closes it with 0.
            Panel2.Width = 300

        Catch ex As Exception
        End Try
    End Sub

    Private Sub ToolStripButton14_Click(sender As Object, e As EventArgs) Handles ToolStripButton14.Click
        Try
            Panel2.Width = 0
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ToolStripButton12_Click(sender As Object, e As EventArgs) Handles ToolStripButton12.Click
        Try
            Panel4.SendToBack()
            Panel5.SendToBack()
            Panel6.SendToBack()
            ' Both browsers get Homepage with the combo text appended and nothing in between. If
            ' the joined string is not an absolute URI, the Uri constructor throws and the catch
            ' ends the handler, so WebBrowser1 is not navigated either.
            WebView21.Source = New Uri(My.Settings.Homepage & ToolStripComboBox1.Text)
            WebBrowser1.Navigate(My.Settings.Homepage & ToolStripComboBox1.Text)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ToolStripButton15_Click(sender As Object, e As EventArgs) Handles ToolStripButton15.Click
        Try
            Panel4.SendToBack()
            Panel5.SendToBack()
            Panel6.SendToBack()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Polls the clipboard on every tick. Whenever it holds text, the Panel7 prompt comes to the
    ''' front, and it is recentred in Panel1 in every case. Both branches run the same steps, so the
    ''' .jpg test does not change the outcome. Button1, Button2 and ToolStripButton18 clear the
    ''' clipboard, and that is what keeps the prompt from returning on the next tick.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Try

            If Clipboard.GetText.EndsWith(".jpg") Then
                If Clipboard.ContainsText Then
                    Panel7.BringToFront()
                End If
                ' Integer division centres the panel: Panel1 at 800x600 and Panel7 at 400x200 give
                ' (200, 200). A Panel7 larger than Panel1 gets a negative offset.
                Panel7.Location = New System.Drawing.Point((Panel1.Width - Panel7.Width) \ 2, (Panel1.Height - Panel7.Height) \ 2)
                ' Keep the text box centered
            Else
                If Clipboard.ContainsText Then
                    Panel7.BringToFront()
                End If
                Panel7.Location = New System.Drawing.Point((Panel1.Width - Panel7.Width) \ 2, (Panel1.Height - Panel7.Height) \ 2)
                ' Keep the text box centered
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Dismisses every overlay, including the prompt, and empties both the staging box and the
    ''' clipboard, so the next Timer1 tick finds no text.
    ''' </summary>
    Private Sub ToolStripButton18_Click(sender As Object, e As EventArgs) Handles ToolStripButton18.Click
        Try
            Panel4.SendToBack()
            Panel5.SendToBack()
            Panel6.SendToBack()
            Panel7.SendToBack()

            RichTextBox2.Clear()
            Clipboard.Clear()

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Routes the clipboard text. Text containing "jpeg" or "jpg" anywhere (case-sensitive) is
    ''' appended to the link list and the thumbnails are rebuilt; anything else is appended to the
    ''' notes, so "pic.JPG" goes to the notes. RichTextBox2 stages the text with a trailing newline
    ''' so that each paste lands on its own line.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            If Clipboard.GetText.Contains("jpeg") Then
                ' Staging is skipped only when RichTextBox2 already holds exactly the clipboard
                ' text; in that case the text is appended without the added newline.
                If RichTextBox2.Text <> Clipboard.GetText Then
                    RichTextBox2.Text = Clipboard.GetText() & Environment.NewLine

                End If
                RichTextBox1.Text = RichTextBox1.Text & RichTextBox2.Text
                RichTextBox2.Clear()
                ' Thumbnails are rebuilt before the clipboard is cleared, and clearing it keeps
                ' Timer1 from bringing the prompt back.
                ClipBoardToolStripMenuItem.PerformClick()
                Clipboard.Clear()
                Panel7.SendToBack()
            ElseIf Clipboard.GetText.Contains("jpg") Then
                If RichTextBox2.Text <> Clipboard.GetText Then
                    RichTextBox2.Text = Clipboard.GetText() & Environment.NewLine

                End If
                RichTextBox1.Text = RichTextBox1.Text & RichTextBox2.Text
                RichTextBox2.Clear()
                ClipBoardToolStripMenuItem.PerformClick()
                Clipboard.Clear()
                Panel7.SendToBack()
            Else
                If RichTextBox2.Text <> Clipboard.GetText Then
                    RichTextBox2.Text = Clipboard.GetText() & Environment.NewLine

                End If
                ' Text that is not an image link goes to the notes, and the thumbnails are not
                ' refreshed.
                RichTextBox3.Text = RichTextBox3.Text & RichTextBox2.Text
                RichTextBox2.Clear()
                Clipboard.Clear()
                Panel7.SendToBack()
            End If

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Closes the setup panel. ToolStripButton28 is also wired to ToolStripButton11_Click, so one
    ''' click on it runs both handlers.
    ''' </summary>
    Private Sub ToolStripButton21_Click(sender As Object, e As EventArgs) Handles ToolStripButton21.Click, ToolStripButton28.Click
        Try
            Panel8.SendToBack()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ClipBoardToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ClipBoardToolStripMenuItem.Click
        Try
            Dim word As String = "?"
            Dim lines() As String = RichTextBox1.Lines
            For index As Integer = 0 To lines.GetUpperBound(0)
                If lines(index).Contains(word) Then
                    lines(index) = lines(index).Substring(0, lines(index).IndexOf(word))
                End If
            Next
            ' The trimmed lines are written back before any location is set, so a link like
            ' "x.jpg?size=2" loads as "x.jpg".
            RichTextBox1.Lines = lines
            Panel4.SendToBack()
            Panel5.SendToBack()
            Panel6.SendToBack()
            Panel2.Width = 300
            PictureBox1.ImageLocation = RichTextBox1.Lines(0)
            PictureBox2.ImageLocation = RichTextBox1.Lines(1)
            PictureBox3.ImageLocation = RichTextBox1.Lines(2)
            PictureBox4.ImageLocation = RichTextBox1.Lines(3)
            PictureBox5.ImageLocation = RichTextBox1.Lines(4)
            PictureBox6.ImageLocation = RichTextBox1.Lines(5)
            PictureBox7.ImageLocation = RichTextBox1.Lines(6)
            PictureBox8.ImageLocation = RichTextBox1.Lines(7)
            PictureBox9.ImageLocation = RichTextBox1.Lines(8)
            PictureBox10.ImageLocation = RichTextBox1.Lines(9)
            PictureBox11.ImageLocation = RichTextBox1.Lines(10)
            PictureBox12.ImageLocation = RichTextBox1.Lines(11)
            PictureBox13.ImageLocation = RichTextBox1.Lines(12)
            PictureBox14.ImageLocation = RichTextBox1.Lines(13)
            PictureBox15.ImageLocation = RichTextBox1.Lines(14)
            PictureBox16.ImageLocation = RichTextBox1.Lines(15)
            PictureBox17.ImageLocation = RichTextBox1.Lines(16)
            PictureBox18.ImageLocation = RichTextBox1.Lines(17)
            PictureBox19.ImageLocation = RichTextBox1.Lines(18)
            PictureBox20.ImageLocation = RichTextBox1.Lines(19)
            PictureBox21.ImageLocation = RichTextBox1.Lines(20)
            PictureBox22.ImageLocation = RichTextBox1.Lines(21)
            PictureBox23.ImageLocation = RichTextBox1.Lines(22)
            PictureBox24.ImageLocation = RichTextBox1.Lines(23)
            PictureBox25.ImageLocation = RichTextBox1.Lines(24)
            PictureBox26.ImageLocation = RichTextBox1.Lines(25)
            PictureBox27.ImageLocation = RichTextBox1.Lines(26)
            PictureBox28.ImageLocation = RichTextBox1.Lines(27)
            PictureBox29.ImageLocation = RichTextBox1.Lines(28)
            PictureBox30.ImageLocation = RichTextBox1.Lines(29)
            PictureBox31.ImageLocation = RichTextBox1.Lines(30)
            PictureBox32.ImageLocation = RichTextBox1.Lines(31)
            PictureBox33.ImageLocation = RichTextBox1.Lines(32)
            PictureBox34.ImageLocation = RichTextBox1.Lines(33)
            PictureBox35.ImageLocation = RichTextBox1.Lines(34)
            PictureBox36.ImageLocation = RichTextBox1.Lines(35)
            PictureBox37.ImageLocation = RichTextBox1.Lines(36)
            PictureBox38.ImageLocation = RichTextBox1.Lines(37)
            PictureBox39.ImageLocation = RichTextBox1.Lines(38)
            PictureBox40.ImageLocation = RichTextBox1.Lines(39)
            PictureBox41.ImageLocation = RichTextBox1.Lines(40)
            PictureBox42.ImageLocation = RichTextBox1.Lines(41)
            PictureBox43.ImageLocation = RichTextBox1.Lines(42)
            PictureBox44.ImageLocation = RichTextBox1.Lines(43)
            PictureBox45.ImageLocation = RichTextBox1.Lines(44)
            PictureBox46.ImageLocation = RichTextBox1.Lines(45)
            PictureBox47.ImageLocation = RichTextBox1.Lines(46)
            PictureBox48.ImageLocation = RichTextBox1.Lines(47)
            PictureBox49.ImageLocation = RichTextBox1.Lines(48)
            PictureBox50.ImageLocation = RichTextBox1.Lines(49)
            PictureBox51.ImageLocation = RichTextBox1.Lines(50)
            PictureBox52.ImageLocation = RichTextBox1.Lines(51)
            PictureBox53.ImageLocation = RichTextBox1.Lines(52)
            PictureBox54.ImageLocation = RichTextBox1.Lines(53)
            PictureBox55.ImageLocation = RichTextBox1.Lines(54)
            PictureBox56.ImageLocation = RichTextBox1.Lines(55)
            PictureBox57.ImageLocation = RichTextBox1.Lines(56)
            PictureBox58.ImageLocation = RichTextBox1.Lines(57)
            PictureBox59.ImageLocation = RichTextBox1.Lines(58)
            PictureBox60.ImageLocation = RichTextBox1.Lines(59)


        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Switches to the notes view: the side panel collapses, and Panel6 with RichTextBox3 fills the
    ''' area in front. The back button is disabled here; WebBrowser1_DocumentCompleted re-enables it
    ''' from CanGoBack on the next page load.
    ''' </summary>
    Private Sub TextToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TextToolStripMenuItem.Click
        Try
            Panel4.SendToBack()
            Panel5.SendToBack()
            Panel6.SendToBack()
            ToolStripButton1.Enabled = False
            Panel2.Width = 0
            Panel5.SendToBack()
            Panel6.BringToFront()
            Panel6.Dock = DockStyle.Fill
            RichTextBox3.BringToFront()
            RichTextBox3.Dock = DockStyle.Fill

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Runs after a page load. It mirrors the title and address in the labels and the window
    ''' caption, then enables back and forward from the browser history. If Document is Nothing, the
    ''' address lines throw and the catch skips every later step, including the button states.
    ''' </summary>
    Private Sub WebBrowser1_DocumentCompleted(sender As Object, e As WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        Try
            ToolStripLabel3.Text = WebBrowser1.DocumentTitle
            ToolStripLabel1.Text = WebBrowser1.Document.Url.AbsoluteUri
            Text = "Lector: " & WebBrowser1.Document.Url.AbsoluteUri
            If WebBrowser1.CanGoBack = False Then
                ToolStripButton1.Enabled = False
            Else
                ToolStripButton1.Enabled = True
            End If
            If WebBrowser1.CanGoForward = False Then
                ToolStripButton2.Enabled = False
            Else
                ToolStripButton2.Enabled = True
            End If

            WebBrowser1.ScriptErrorsSuppressed = True
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Writes the notes to the chosen file and records the path in ToolStripLabel6 for
    ''' SaveToolStripMenuItem. A StreamWriter created from a path overwrites the file and writes
    ''' plain UTF-8 text whatever extension is picked, .rtf included.
    ''' </summary>
    Private Sub SaveasToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveasToolStripMenuItem.Click
        Try
            SaveFileDialog1.Filter = "TextFile (*.txt;*.rtf)|*.txt;*.rtf|Batch File (*.bat)|*.bat|All Files (*.*)|*.*"
            SaveFileDialog1.FileName = "File name"
            Dim result As DialogResult = SaveFileDialog1.ShowDialog()
            If result = DialogResult.OK Then
                Dim sw As New StreamWriter(SaveFileDialog1.FileName)
                sw.Write(RichTextBox3.Text)
                ToolStripLabel6.Text = SaveFileDialog1.FileName
                My.Settings.Save()
                ' Close flushes the buffered text; until then the file may still be empty.
                sw.Close()

            End If
        Catch ex As Exception
            MessageBox.Show("An error occurred while saving the notes: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Clicking the address box hides the three overlay panels, as many handlers here do.
    ''' </summary>
    Private Sub ToolStripComboBox1_Click(sender As Object, e As EventArgs) Handles ToolStripComboBox1.Click
        Try
            Panel4.SendToBack()
            Panel5.SendToBack()
            Panel6.SendToBack()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' One handler serves eight toolbar buttons and clicks on WebView21; each of them only hides
    ''' the three overlay panels.
    ''' </summary>
    Private Sub ToolStripButton11_Click(sender As Object, e As EventArgs) Handles ToolStripButton11.Click, ToolStripButton17.Click, ToolStripButton27.Click, ToolStripButton28.Click, ToolStripButton29.Click, ToolStripButton31.Click, ToolStripButton32.Click, ToolStripButton33.Click, WebView21.Click
        Try
            Panel4.SendToBack()
            Panel5.SendToBack()
            Panel6.SendToBack()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ToolStripSplitButton1_ButtonClick_1(sender As Object, e As EventArgs) Handles ToolStripSplitButton1.ButtonClick

    End Sub

    ''' <summary>
    ''' Resets the list view: removes the images from PictureBox1 to PictureBox100, empties the
    ''' list, closes the side panel through ToolStripButton14 and then runs ToolStripButton6. If any
    ''' step throws, the steps after it are skipped.
    ''' </summary>
    Private Sub ToolStripButton23_Click(sender As Object, e As EventArgs) Handles ToolStripButton23.Click
        Try
            PictureBox1.Image = Nothing
            PictureBox2.Image = Nothing
            PictureBox3.Image = Nothing
            PictureBox4.Image = Nothing
            PictureBox5.Image = Nothing
            PictureBox6.Image = Nothing
            PictureBox7.Image = Nothing
            PictureBox8.Image = Nothing
            PictureBox9.Image = Nothing
            PictureBox10.Image = Nothing
            PictureBox11.Image = Nothing
            PictureBox12.Image = Nothing
            PictureBox13.Image = Nothing
            PictureBox14.Image = Nothing
            PictureBox15.Image = Nothing
            PictureBox16.Image = Nothing
            PictureBox17.Image = Nothing
            PictureBox18.Image = Nothing
            PictureBox19.Image = Nothing
            PictureBox20.Image = Nothing
            PictureBox21.Image = Nothing
            PictureBox22.Image = Nothing
            PictureBox23.Image = Nothing
            PictureBox24.Image = Nothing
            PictureBox25.Image = Nothing
            PictureBox26.Image = Nothing
            PictureBox27.Image = Nothing
            PictureBox28.Image = Nothing
            PictureBox29.Image = Nothing
            PictureBox30.Image = Nothing
            PictureBox31.Image = Nothing
            PictureBox32.Image = Nothing
            PictureBox33.Image = Nothing
            PictureBox34.Image = Nothing
            PictureBox35.Image = Nothing
            PictureBox36.Image = Nothing
            PictureBox37.Image = Nothing
            PictureBox38.Image = Nothing
            PictureBox39.Image = Nothing
            PictureBox40.Image = Nothing
            PictureBox41.Image = Nothing
            PictureBox42.Image = Nothing
            PictureBox43.Image = Nothing
            PictureBox44.Image = Nothing
            PictureBox45.Image = Nothing
            PictureBox46.Image = Nothing
            PictureBox47.Image = Nothing
            PictureBox48.Image = Nothing
            PictureBox49.Image = Nothing
            PictureBox50.Image = Nothing
            PictureBox51.Image = Nothing
            PictureBox52.Image = Nothing
            PictureBox53.Image = Nothing
            PictureBox54.Image = Nothing
            PictureBox55.Image = Nothing
            PictureBox56.Image = Nothing
            PictureBox57.Image = Nothing
            PictureBox58.Image = Nothing
            PictureBox59.Image = Nothing
            PictureBox60.Image = Nothing
            PictureBox61.Image = Nothing
            PictureBox62.Image = Nothing
            PictureBox63.Image = Nothing
            PictureBox64.Image = Nothing
            PictureBox65.Image = Nothing
            PictureBox66.Image = Nothing
            PictureBox67.Image = Nothing
            PictureBox68.Image = Nothing
            PictureBox69.Image = Nothing
            PictureBox70.Image = Nothing
            PictureBox71.Image = Nothing
            PictureBox72.Image = Nothing
            PictureBox73.Image = Nothing
            PictureBox74.Image = Nothing
            PictureBox75.Image = Nothing
            PictureBox76.Image = Nothing
            PictureBox77.Image = Nothing
            PictureBox78.Image = Nothing
            PictureBox79.Image = Nothing
            PictureBox80.Image = Nothing
            PictureBox81.Image = Nothing
            PictureBox82.Image = Nothing
            PictureBox83.Image = Nothing
            PictureBox84.Image = Nothing
            PictureBox85.Image = Nothing
            PictureBox86.Image = Nothing
            PictureBox87.Image = Nothing
            PictureBox88.Image = Nothing
            PictureBox89.Image = Nothing
            PictureBox90.Image = Nothing
            PictureBox91.Image = Nothing
            PictureBox92.Image = Nothing
            PictureBox93.Image = Nothing
            PictureBox94.Image = Nothing
            PictureBox95.Image = Nothing
            PictureBox96.Image = Nothing
            PictureBox97.Image = Nothing
            PictureBox98.Image = Nothing
            PictureBox99.Image = Nothing
            PictureBox100.Image = Nothing
            ' Emptying the list fires RichTextBox1_TextChanged, which hides ToolStripButton8.
            RichTextBox1.Clear()
            ToolStripButton14.PerformClick()
            ToolStripButton6.PerformClick()

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Saves the link list as plain UTF-8 text to the chosen file. The path goes to
    ''' ToolStripLabel5, where SaveToolStripMenuItem1 and ToolStripButton25 read it; two menu items
    ''' share this handler.
    ''' </summary>
    Private Sub SaveAsToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles SaveAsToolStripMenuItem1.Click, ToolStripMenuItem2.Click
        Try
            SaveFileDialog1.Filter = "TextFile (*.txt;*.rtf)|*.txt;*.rtf|Batch File (*.bat)|*.bat|All Files (*.*)|*.*"
            SaveFileDialog1.FileName = "File name"
            Dim result As DialogResult = SaveFileDialog1.ShowDialog()
            If result = DialogResult.OK Then
                Dim sw As New StreamWriter(SaveFileDialog1.FileName)
                sw.Write(RichTextBox1.Text)
                ToolStripLabel5.Text = SaveFileDialog1.FileName
                My.Settings.Save()
                sw.Close()
                ' Sista is assigned after the Save call above, so this handler does not write it
                ' to disk.
                My.Settings.Sista = SaveFileDialog1.FileName
            End If

        Catch ex As Exception
            MessageBox.Show("An error occurred while saving the list: " & ex.Message)
        End Try
    End Sub

    Private Sub SaveToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveToolStripMenuItem.Click
        Try
            ' Writes to the path ToolStripLabel6 holds; until a file is opened or saved, Save text
            ' as asks for one. If the path is not writable, SaveFile throws and the error is shown.
            If Path.IsPathRooted(ToolStripLabel6.Text) Then
                ' PlainText writes the bare characters, with no RTF markup.
                RichTextBox3.SaveFile(ToolStripLabel6.Text, RichTextBoxStreamType.PlainText)
                RichTextBox3.Modified = True
            Else
                SaveasToolStripMenuItem.PerformClick()
            End If
        Catch ex As Exception
            MessageBox.Show("An error occurred while saving the notes: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reloads the list from the path in ToolStripLabel5 and rebuilds the thumbnails. If the label
    ''' holds no readable path, LoadFile throws and nothing else happens.
    ''' </summary>
    Private Sub ToolStripButton25_Click(sender As Object, e As EventArgs) Handles ToolStripButton25.Click
        Try
            RichTextBox1.LoadFile(ToolStripLabel5.Text, RichTextBoxStreamType.PlainText)
            ClipBoardToolStripMenuItem.PerformClick()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Opens a text file into the link list, records its path in ToolStripLabel5 for the list save
    ''' handlers, then runs ToolStripButton4. It has no Handles clause, so no control event reaches
    ''' it through this declaration.
    ''' </summary>
    Private Sub ToolStripButton24_Click(sender As Object, e As EventArgs)
        Try


            OpenFileDialog1.CheckFileExists = True
            OpenFileDialog1.CheckPathExists = True
            OpenFileDialog1.DefaultExt = "txt" ' Default File Extension
            OpenFileDialog1.FileName = "" ' Default File Name
            OpenFileDialog1.Filter = "Text Files (*.txt)|*.txt|All Files (*.*)|*.*"
            OpenFileDialog1.Multiselect = False ' Do not Allow file multi select


            If OpenFileDialog1.ShowDialog() = DialogResult.OK Then

                ToolStripLabel5.Text = OpenFileDialog1.FileName

                ' With detectEncoding True, the reader uses a byte-order mark when one is present
                ' and otherwise reads the file as UTF-8.
                Dim TextFileStream As New IO.StreamReader(OpenFileDialog1.FileName, True)

                RichTextBox1.Text = TextFileStream.ReadToEnd()
                TextFileStream.Close()

                ToolStripButton4.PerformClick()

            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Opens a notes file into RichTextBox3 and records its path in ToolStripLabel6, so Save writes
    ''' back to it. It then applies the stored font size and switches to the notes view. An empty or
    ''' unparsable stored size makes CSng throw, and the catch then skips the view switch even
    ''' though the text is already loaded.
    ''' </summary>
    Private Sub ToolStripButton26_Click(sender As Object, e As EventArgs) Handles ToolStripButton26.Click
        Try


            OpenFileDialog1.CheckFileExists = True
            OpenFileDialog1.CheckPathExists = True
            OpenFileDialog1.DefaultExt = "txt" ' Default File Extension
            OpenFileDialog1.FileName = "" ' Default File Name
            OpenFileDialog1.Filter = "Text Files (*.txt)|*.txt|All Files (*.*)|*.*"
            OpenFileDialog1.Multiselect = False ' Do not Allow file multi select


            If OpenFileDialog1.ShowDialog() = DialogResult.OK Then

                ToolStripLabel6.Text = OpenFileDialog1.FileName

                Dim TextFileStream As New IO.StreamReader(OpenFileDialog1.FileName, True)

                RichTextBox3.Text = TextFileStream.ReadToEnd()
                TextFileStream.Close()
                ' Keeps the current face name and applies the saved size. CSng parses with the
                ' current culture, matching how the size was written; the new Font has regular
                ' style.
                RichTextBox3.Font = New Drawing.Font(RichTextBox3.Font.Name, CSng(My.Settings.Fontsize))
                TextToolStripMenuItem.PerformClick()

            End If
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Opens a file into the link list without rebuilding the thumbnails. ToolStripLabel5 gets the
    ''' path so Save list writes back to it; ToolStripLabel1 shows the path until the next page load
    ''' replaces it with the address.
    ''' </summary>
    Private Sub ToolStripButton10_Click(sender As Object, e As EventArgs) Handles ToolStripButton10.Click
        Try


            OpenFileDialog1.CheckFileExists = True
            OpenFileDialog1.CheckPathExists = True
            OpenFileDialog1.DefaultExt = "txt" ' Default File Extension
            OpenFileDialog1.FileName = "" ' Default File Name
            OpenFileDialog1.Filter = "Text Files (*.txt)|*.txt|All Files (*.*)|*.*"
            OpenFileDialog1.Multiselect = False ' Do not Allow file multi select


            If OpenFileDialog1.ShowDialog() = DialogResult.OK Then

                ToolStripLabel1.Text = OpenFileDialog1.FileName

                Dim TextFileStream As New IO.StreamReader(OpenFileDialog1.FileName, True)

                RichTextBox1.Text = TextFileStream.ReadToEnd()
                TextFileStream.Close()
                ToolStripLabel5.Text = OpenFileDialog1.FileName
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Three controls share this handler.
    ''' </summary>
    Private Sub SaveToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles SaveToolStripMenuItem1.Click, ToolStripSplitButton2.ButtonClick, ToolStripMenuItem1.Click
        Try
            ' Writes the link list to the path in ToolStripLabel5; with no path stored, Save list as
            ' asks for one. If the path is not writable, the error is shown.
            If Path.IsPathRooted(ToolStripLabel5.Text) Then
                RichTextBox1.SaveFile(ToolStripLabel5.Text, RichTextBoxStreamType.PlainText)
            Else
                SaveAsToolStripMenuItem1.PerformClick()
            End If
        Catch ex As Exception
            MessageBox.Show("An error occurred while saving the list: " & ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Opens the setup panel with the start page value in its single text box. Button3 and Button4
    ''' both read this box, so the button pressed decides which setting takes the text.
    ''' </summary>
    Private Sub SetupToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SetupToolStripMenuItem.Click
        Try
            TextBox1.Text = My.Settings.Startsida
            Panel8.BringToFront()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Try
            ' Stores the box as the start page and leaves Homepage untouched.
            My.Settings.Startsida = TextBox1.Text
            My.Settings.Save()
            Panel8.SendToBack()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Try
            ' Homepage becomes the prefix that ToolStripButton12 puts before the combo text, with
            ' nothing added between them.
            My.Settings.Homepage = TextBox1.Text
            My.Settings.Save()
            Panel8.SendToBack()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Dismisses the prompt without storing anything; clearing the clipboard keeps Timer1 from
    ''' showing it again.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Try
            Clipboard.Clear()
            Panel7.SendToBack()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The dialog starts from the current notes font. On OK the whole font is applied, but only its
    ''' size is saved, as a current-culture string that RichTextBox3_TextChanged and
    ''' ToolStripButton26 parse back.
    ''' </summary>
    Private Sub FontSizeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FontSizeToolStripMenuItem.Click
        Try
            FontDialog1.Font = RichTextBox3.Font
            If FontDialog1.ShowDialog() = DialogResult.OK Then
                RichTextBox3.Font = FontDialog1.Font
                My.Settings.Fontsize = FontDialog1.Font.Size.ToString
                My.Settings.Save()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The colour applies to the whole notes box and is not stored in settings.
    ''' </summary>
    Private Sub FontColorToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FontColorToolStripMenuItem.Click
        Try
            If ColorDialog1.ShowDialog() = DialogResult.OK Then
                RichTextBox3.ForeColor = ColorDialog1.Color
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RichTextBox1_TextChanged(sender As Object, e As EventArgs) Handles RichTextBox1.TextChanged
        Try
            ' The list clean-up button is visible only while the list holds text.
            ToolStripButton8.Visible = RichTextBox1.TextLength > 0
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' On each edit, the notes font is forced back to the stored size if it differs. The rebuilt
    ''' font keeps the face name, but any bold or italic style is dropped. The comparison avoids
    ''' building a new Font when the size already matches, and an invalid stored size throws and is
    ''' ignored.
    ''' </summary>
    Private Sub RichTextBox3_TextChanged(sender As Object, e As EventArgs) Handles RichTextBox3.TextChanged
        Try
            If RichTextBox3.Font.Size <> CSng(My.Settings.Fontsize) Then
                RichTextBox3.Font = New Drawing.Font(RichTextBox3.Font.Name, CSng(My.Settings.Fontsize))
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ToolStripButton9_Click(sender As Object, e As EventArgs) Handles ToolStripButton9.Click
        Try
            ' If WebView22 has no Source, reading AbsoluteUri throws and the catch ends the
            ' handler before any print dialog appears.
            PrintWebView2Image(WebView22.Source.AbsoluteUri)
        Catch ex As Exception
        End Try
    End Sub

End Class
