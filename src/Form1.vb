' Runs a maximized browser window that shows the same homepage in a legacy WebBrowser control and
' a WebView2 control, and uses z-order so one docked surface at a time is on top. Form1_Load sets
' up docking, layering, labels and the homepage from My.Settings. The address combo box either
' navigates both browsers together or evaluates a typed number expression. The image button copies
' every img src from WebBrowser1's document into RichTextBox1, one per line, and gives the first
' hundred lines to PictureBox1 through PictureBox100 by index. The picture box click handlers read
' their matching line back out of RichTextBox1 and open it in WebView22, so the line order in
' RichTextBox1 is the state that links the gallery to the viewer.
Imports System.Threading
Imports System.ComponentModel
Imports System.Runtime.CompilerServices
Imports System.Runtime
Imports System.CodeDom
Imports System.CodeDom.Compiler
Imports Microsoft.Win32
Imports Microsoft.Web.WebView2.Core
Imports System.Windows
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.Tab
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent has to run before anything else, because every handler below assumes the
    ''' designer-created controls already exist.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' This is an auto-implemented form-level property; the handlers set
    ''' WebBrowser1.ScriptErrorsSuppressed directly instead of going through it.
    ''' </summary>
    Public Property ScriptErrorsSuppressed As Boolean

    ''' <summary>
    ''' Every step runs inside one Try with an empty Catch, so the first step that throws ends setup
    ''' silently and the steps after it never run.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Stops the legacy control from raising script error dialogs for pages it loads.
            WebBrowser1.ScriptErrorsSuppressed = True


            Me.WindowState = FormWindowState.Maximized
            ToolStripButton8.Visible = False
            ' A width of zero collapses Panel2 while it stays in the form's layout.
            Panel2.Width = 0
            Panel3.Dock = DockStyle.Fill
            Panel4.Dock = DockStyle.Fill
            ' SendToBack puts Panel4 below its siblings in z-order, so the fill-docked controls
            ' above it cover it.
            Panel4.SendToBack()
            RichTextBox1.Dock = DockStyle.Fill

            'Reader funktions.

            RichTextBox3.Dock = DockStyle.Fill

            'Paste window.
            Panel5.Dock = DockStyle.Fill
            WebView22.Dock = DockStyle.Fill
            ' Panel5, Panel6 and Panel7 start at the back; the picture box handlers later raise
            ' Panel5 to show a chosen image, and ToolStripButton4 pushes Panel5 and Panel6 back
            ' again.
            Panel5.SendToBack()
            Panel6.SendToBack()
            Panel7.SendToBack()
            WebView22.Dock = DockStyle.Fill
            ' Each BringToFront lifts its control above its siblings, so among controls that share
            ' a parent the last call wins and WebView21 ends on top.
            WebView22.BringToFront()
            Panel3.BringToFront()
            WebView21.BringToFront()
            WebView21.Dock = DockStyle.Fill
            ' New Uri throws UriFormatException if Homepage is not an absolute URI, and the empty
            ' Catch then skips everything from here on, including the Timer1 setup.
            WebView21.Source = New Uri(My.Settings.Homepage)
            WebBrowser1.SendToBack()
            ' WebBrowser1 loads the same homepage behind WebView21 because ToolStripButton4 reads
            ' img tags from WebBrowser1.Document, not from the WebView2 control.
            WebBrowser1.Navigate(My.Settings.Homepage)
            WebBrowser1.Dock = DockStyle.Fill

            ' Once enabled, Timer1 raises Tick every 1500 ms, which is 1.5 seconds.
            With Timer1
                .Interval = 1500
                .Enabled = True
            End With
            ToolStripLabel1.Text = "url:"
            ToolStripLabel5.Text = "url:"
            ToolStripLabel6.Text = "url:"
            ' Both labels show My.Settings.Sista: ToolStripLabel7 puts Saved: in front of it, and
            ' ToolStripLabel5's url: text is replaced by the bare value on the next line.
            ToolStripLabel7.Text = "Saved:" & My.Settings.Sista
            ToolStripLabel5.Text = My.Settings.Sista
            ' CSng turns the stored Fontsize into a Single point size. With nothing selected,
            ' SelectionFont applies to text typed at the caret, not to text already in the box.
            RichTextBox3.SelectionFont = New Font(RichTextBox3.Font.Name, CSng(My.Settings.Fontsize))
            ' Clears the system clipboard at startup, so a paste right after launch finds nothing.
            Clipboard.Clear()

        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Replaces the browser's own popup with another Form1 that opens the focused link.
    ''' </summary>
    Private Sub WebBrowser1_NewWindow(sender As Object, e As CancelEventArgs)
        Try

            ' ActiveElement is the element that has focus in the document at this moment. If it is
            ' Nothing, the next line throws, and the Catch runs End, which stops the whole
            ' application and not just this form.
            Dim link As HtmlElement = WebBrowser1.Document.ActiveElement
            Dim url As String = link.GetAttribute("href")

            ' Show raises the new form's Load before it returns, so the new window first navigates
            ' to the homepage, and the Navigate call on the next line then replaces that load with
            ' the link.
            Dim x As New Form1
            x.Show()
            x.WebBrowser1.Navigate(url)
            WebBrowser1.ScriptErrorsSuppressed = True
            ' Cancelling the event stops WebBrowser1 from opening its own window in addition to
            ' the Form1 just created.
            e.Cancel = True

        Catch ex As Exception
            End
        End Try
    End Sub

    ''' <summary>
    ''' Keeps the back button's enabled state equal to WebBrowser1.CanGoBack, so it is only
    ''' clickable when there is history to go back to.
    ''' </summary>
    Private Sub WebBrowser1_CanGoBackChanged(sender As Object, e As EventArgs)
        Try
            If WebBrowser1.CanGoBack Then
                ToolStripButton1.Enabled = True
            Else
                ToolStripButton1.Enabled = False
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub ToolStripComboBox1_KeyDown(sender As Object, e As Windows.Forms.KeyEventArgs) Handles ToolStripComboBox1.KeyDown
        Try

            ' KeyData has to equal Keys.Enter exactly, so Enter with Shift or Ctrl held does not
            ' navigate.
            If e.KeyData = Keys.Enter Then
                If ToolStripComboBox1.Text.StartsWith("www.") Then
                    WebBrowser1.Navigate("http://" & ToolStripComboBox1.Text)
                    WebView21.Source = New Uri("http://" & ToolStripComboBox1.Text)
                    ToolStripComboBox1.Items.Add(ToolStripComboBox1.Text)
                ElseIf ToolStripComboBox1.Text.StartsWith("http://") Then
                    WebBrowser1.Navigate(ToolStripComboBox1.Text)
                    WebView21.Source = New Uri(ToolStripComboBox1.Text)
                ElseIf ToolStripComboBox1.Text.StartsWith("https://") Then
                    WebBrowser1.Navigate(ToolStripComboBox1.Text)
                    WebView21.Source = New Uri(ToolStripComboBox1.Text)
                ElseIf ToolStripComboBox1.Text.Length > 0 AndAlso "1234567890".Contains(ToolStripComboBox1.Text(0)) Then
                    ToolStripComboBox1.Text = ToolStripComboBox1.Text.Replace("x", "*")
                    Dim sc As Object
                    ' Creates the Windows Script Control late-bound from its ProgId. The calls on sc
                    ' below are resolved only at run time, so this file needs Option Strict Off.
                    sc = CreateObject("MSScriptControl.ScriptControl")
                    sc.Language = "VBScript"
                    ' If the ProgId cannot be created or Eval rejects the expression, for example
                    ' 2+, the exception is swallowed and the box keeps the text with x already
                    ' replaced.
                    Dim ss = sc.Eval(ToolStripComboBox1.Text)
                    If Not ss Is Nothing Then
                        ToolStripComboBox1.Text = ss.ToString
                    Else

                    End If
                Else

                End If
            End If
        Catch ex As Exception

        End Try

    End Sub
    'Programbar
    Private Sub WebBrowser1_ProgressChanged(sender As Object, e As WebBrowserProgressChangedEventArgs)
        ' The values in e are not read. Every event walks the bar from 0 to 100 in 101 steps with
        ' a 10 ms sleep between them, which takes at least about one second per event on the
        ' thread that raised it.
        Try
            ToolStripProgressBar1.Visible = True
            With ToolStripProgressBar1
                .Minimum = 0
                .Maximum = 100
                .Step = 1
            End With

            Dim index As Integer = 0
            ' The loop stops at 100, the Maximum set above, so the last value assigned is still in
            ' range.
            While index <= 100
                ToolStripProgressBar1.Value = index
                Thread.Sleep(10)
                index += 1
            End While


        Catch ex As Exception

        End Try
    End Sub

    Private Sub ToolStripButton4_Click(sender As Object, e As EventArgs) Handles ToolStripButton4.Click
        Try

            'Image funktions

            Panel6.SendToBack()
            Panel5.SendToBack()
            ' The image list comes from WebBrowser1's document, so it reflects what the legacy
            ' control has loaded, not what WebView21 shows.
            Dim imgs As HtmlElementCollection = WebBrowser1.Document.GetElementsByTagName("img")
            For Each im As HtmlElement In imgs
                ' Text is appended, not replaced. Each src takes the line index that matches the
                ' order it was collected, counted across earlier clicks as well.
                RichTextBox1.Text += im.GetAttribute("src") & Environment.NewLine
            Next
            ' PictureBox n gets line n minus one. If there are fewer lines than a box's index,
            ' Lines throws IndexOutOfRangeException, the Catch ends the handler, and the remaining
            ' boxes keep their earlier ImageLocation.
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
            PictureBox61.ImageLocation = RichTextBox1.Lines(60)
            PictureBox62.ImageLocation = RichTextBox1.Lines(61)
            PictureBox63.ImageLocation = RichTextBox1.Lines(62)
            PictureBox64.ImageLocation = RichTextBox1.Lines(63)
            PictureBox65.ImageLocation = RichTextBox1.Lines(64)
            PictureBox66.ImageLocation = RichTextBox1.Lines(65)
            PictureBox67.ImageLocation = RichTextBox1.Lines(66)
            PictureBox68.ImageLocation = RichTextBox1.Lines(67)
            PictureBox69.ImageLocation = RichTextBox1.Lines(68)
            PictureBox70.ImageLocation = RichTextBox1.Lines(69)
            PictureBox71.ImageLocation = RichTextBox1.Lines(70)
            PictureBox72.ImageLocation = RichTextBox1.Lines(71)
            PictureBox73.ImageLocation = RichTextBox1.Lines(72)
            PictureBox74.ImageLocation = RichTextBox1.Lines(73)
            PictureBox75.ImageLocation = RichTextBox1.Lines(74)
            PictureBox76.ImageLocation = RichTextBox1.Lines(75)
            PictureBox77.ImageLocation = RichTextBox1.Lines(76)
            PictureBox78.ImageLocation = RichTextBox1.Lines(77)
            PictureBox79.ImageLocation = RichTextBox1.Lines(78)
            PictureBox80.ImageLocation = RichTextBox1.Lines(79)
            PictureBox81.ImageLocation = RichTextBox1.Lines(80)
            PictureBox82.ImageLocation = RichTextBox1.Lines(81)
            PictureBox83.ImageLocation = RichTextBox1.Lines(82)
            PictureBox84.ImageLocation = RichTextBox1.Lines(83)
            PictureBox85.ImageLocation = RichTextBox1.Lines(84)
            PictureBox86.ImageLocation = RichTextBox1.Lines(85)
            PictureBox87.ImageLocation = RichTextBox1.Lines(86)
            PictureBox88.ImageLocation = RichTextBox1.Lines(87)
            PictureBox89.ImageLocation = RichTextBox1.Lines(88)
            PictureBox90.ImageLocation = RichTextBox1.Lines(89)
            PictureBox91.ImageLocation = RichTextBox1.Lines(90)
            PictureBox92.ImageLocation = RichTextBox1.Lines(91)
            PictureBox93.ImageLocation = RichTextBox1.Lines(92)
            PictureBox94.ImageLocation = RichTextBox1.Lines(93)
            PictureBox95.ImageLocation = RichTextBox1.Lines(94)
            PictureBox96.ImageLocation = RichTextBox1.Lines(95)
            PictureBox97.ImageLocation = RichTextBox1.Lines(96)
            PictureBox98.ImageLocation = RichTextBox1.Lines(97)
            PictureBox99.ImageLocation = RichTextBox1.Lines(98)
            PictureBox100.ImageLocation = RichTextBox1.Lines(99)

            'Image funktions
        Catch ex As Exception

        End Try
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Try


            ' Image stays Nothing while the box has no loaded picture, so a box that was never
            ' filled shows Empty! and does not navigate.
            If IsNothing(PictureBox1.Image) = True Then
                MsgBox("Empty!")
                Exit Sub

            Else
                ' A relative src makes New Uri throw UriFormatException; the Catch swallows it,
                ' and Panel5 is not raised.
                WebView22.Source = New Uri(RichTextBox1.Lines(0))
                ' Raising Panel5 undoes the SendToBack from Load and ToolStripButton4, so the
                ' chosen image comes to the front.
                Panel5.BringToFront()
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        Try


            If IsNothing(PictureBox2.Image) = True Then
                MsgBox("Empty!")
                Exit Sub

            Else
                WebView22.Source = New Uri(RichTextBox1.Lines(1))
                Panel5.BringToFront()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        Try


            If IsNothing(PictureBox3.Image) = True Then
                MsgBox("Empty!")
                Exit Sub

            Else
                WebView22.Source = New Uri(RichTextBox1.Lines(2))
                Panel5.BringToFront()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click
        Try


            If IsNothing(PictureBox4.Image) = True Then
                MsgBox("Empty!")
                Exit Sub

            Else
                WebView22.Source = New Uri(RichTextBox1.Lines(3))
                Panel5.BringToFront()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub PictureBox5_Click(sender As Object, e As EventArgs) Handles PictureBox5.Click
        Try


            If IsNothing(PictureBox5.Image) = True Then
                MsgBox("Empty!")
                Exit Sub

            Else
                WebView22.Source = New Uri(RichTextBox1.Lines(4))
                Panel5.BringToFront()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub PictureBox6_Click(sender As Object, e As EventArgs) Handles PictureBox6.Click
        Try


            If IsNothing(PictureBox6.Image) = True Then
                MsgBox("Empty!")
                Exit Sub

            Else
                WebView22.Source = New Uri(RichTextBox1.Lines(5))
                Panel5.BringToFront()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub PictureBox7_Click(sender As Object, e As EventArgs) Handles PictureBox7.Click
        Try


            If IsNothing(PictureBox7.Image) = True Then
                MsgBox("Empty!")
                Exit Sub

            Else
                WebView22.Source = New Uri(RichTextBox1.Lines(6))
                Panel5.BringToFront()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub PictureBox8_Click(sender As Object, e As EventArgs) Handles PictureBox8.Click
        Try


            If IsNothing(PictureBox8.Image) = True Then
                MsgBox("Empty!")
                Exit Sub

            Else
                WebView22.Source = New Uri(RichTextBox1.Lines(7))
                Panel5.BringToFront()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub PictureBox9_Click(sender As Object, e As EventArgs) Handles PictureBox9.Click
        Try


            If IsNothing(PictureBox9.Image) = True Then
                MsgBox("Empty!")
                Exit Sub

            Else
                WebView22.Source = New Uri(RichTextBox1.Lines(8))
                Panel5.BringToFront()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub PictureBox10_Click(sender As Object, e As EventArgs) Handles PictureBox10.Click
        Try


            If IsNothing(PictureBox10.Image) = True Then
                MsgBox("Empty!")
                Exit Sub

            Else
                ' This handler raises Panel5 before setting the source, the reverse of its
                ' neighbours. Both changes happen within the same handler, so what ends up on
                ' screen is the same.
                Panel5.BringToFront()
                WebView22.Source = New Uri(RichTextBox1.Lines(9))
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub PictureBox11_Click(sender As Object, e As EventArgs) Handles PictureBox11.Click
        Try


            If IsNothing(PictureBox11.Image) = True Then
                MsgBox("Empty!")
                Exit Sub

            Else
                WebView22.Source = New Uri(RichTextBox1.Lines(10))
                Panel5.BringToFront()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub PictureBox12_Click(sender As Object, e As EventArgs) Handles PictureBox12.Click
        Try


            If IsNothing(PictureBox12.Image) = True Then
                MsgBox("Empty!")
                Exit Sub

            Else
                WebView22.Source = New Uri(RichTextBox1.Lines(11))
                Panel5.BringToFront()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub PictureBox13_Click(sender As Object, e As EventArgs) Handles PictureBox13.Click
        Try


            If IsNothing(PictureBox13.Image) = True Then
                MsgBox("Empty!")
                Exit Sub

            Else
                WebView22.Source = New Uri(RichTextBox1.Lines(12))
                Panel5.BringToFront()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub PictureBox14_Click(sender As Object, e As EventArgs) Handles PictureBox14.Click
        Try


            If IsNothing(PictureBox14.Image) = True Then
                MsgBox("Empty!")
                Exit Sub

            Else
                WebView22.Source = New Uri(RichTextBox1.Lines(13))
                Panel5.BringToFront()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub PictureBox15_Click(sender As Object, e As EventArgs) Handles PictureBox15.Click
        Try


            If IsNothing(PictureBox15.Image) = True Then
                MsgBox("Empty!")
                Exit Sub

            Else
                WebView22.Source = New Uri(RichTextBox1.Lines(14))
                Panel5.BringToFront()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub PictureBox16_Click(sender As Object, e As EventArgs) Handles PictureBox16.Click
        Try


            If IsNothing(PictureBox16.Image) = True Then
                MsgBox("Empty!")
                Exit Sub

            Else
                WebView22.Source = New Uri(RichTextBox1.Lines(15))
                Panel5.BringToFront()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub PictureBox17_Click(sender As Object, e As EventArgs) Handles PictureBox17.Click
        Try


            If IsNothing(PictureBox17.Image) = True Then
                MsgBox("Empty!")
                Exit Sub

            Else
                WebView22.Source = New Uri(RichTextBox1.Lines(16))
                Panel5.BringToFront()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub PictureBox18_Click(sender As Object, e As EventArgs) Handles PictureBox18.Click
        Try


            If IsNothing(PictureBox18.Image) = True Then
                MsgBox("Empty!")
                Exit Sub
            Else
                WebView22.Source = New Uri(RichTextBox1.Lines(17))
                Panel5.BringToFront()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub PictureBox19_Click(sender As Object, e As EventArgs) Handles PictureBox19.Click
        Try


            If IsNothing(PictureBox19.Image) = True Then
                MsgBox("Empty!")
                Exit Sub

            Else
                WebView22.Source = New Uri(RichTextBox1.Lines(18))
                Panel5.BringToFront()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub PictureBox20_Click(sender As Object, e As EventArgs) Handles PictureBox20.Click
        Try


            If IsNothing(PictureBox20.Image) = True Then
                MsgBox("Empty!")
                Exit Sub

            Else
                WebView22.Source = New Uri(RichTextBox1.Lines(19))
                Panel5.BringToFront()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub PictureBox21_Click(sender As Object, e As EventArgs) Handles PictureBox21.Click
        Try


            If IsNothing(PictureBox21.Image) = True Then
                MsgBox("Empty!")
                Exit Sub

            Else
                WebView22.Source = New Uri(RichTextBox1.Lines(20))
                Panel5.BringToFront()
            End If
        Catch ex As Exception

        End Try
    End Sub


End Class
