Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripSplitButton()
        Me.SetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripComboBox1 = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripButton12 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton11 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton13 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton14 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSplitButton1 = New System.Windows.Forms.ToolStripSplitButton()
        Me.ClipBoardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TextToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveAsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripButton23 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripProgressBar1 = New System.Windows.Forms.ToolStripProgressBar()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripLabel5 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripLabel6 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripLabel7 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.Panel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.PictureBox20 = New System.Windows.Forms.PictureBox()
        Me.PictureBox21 = New System.Windows.Forms.PictureBox()
        Me.PictureBox22 = New System.Windows.Forms.PictureBox()
        Me.PictureBox23 = New System.Windows.Forms.PictureBox()
        Me.PictureBox24 = New System.Windows.Forms.PictureBox()
        Me.PictureBox25 = New System.Windows.Forms.PictureBox()
        Me.PictureBox26 = New System.Windows.Forms.PictureBox()
        Me.PictureBox27 = New System.Windows.Forms.PictureBox()
        Me.PictureBox28 = New System.Windows.Forms.PictureBox()
        Me.PictureBox29 = New System.Windows.Forms.PictureBox()
        Me.PictureBox30 = New System.Windows.Forms.PictureBox()
        Me.PictureBox31 = New System.Windows.Forms.PictureBox()
        Me.PictureBox32 = New System.Windows.Forms.PictureBox()
        Me.PictureBox33 = New System.Windows.Forms.PictureBox()
        Me.PictureBox34 = New System.Windows.Forms.PictureBox()
        Me.PictureBox35 = New System.Windows.Forms.PictureBox()
        Me.PictureBox36 = New System.Windows.Forms.PictureBox()
        Me.PictureBox37 = New System.Windows.Forms.PictureBox()
        Me.PictureBox38 = New System.Windows.Forms.PictureBox()
        Me.PictureBox39 = New System.Windows.Forms.PictureBox()
        Me.PictureBox40 = New System.Windows.Forms.PictureBox()
        Me.PictureBox41 = New System.Windows.Forms.PictureBox()
        Me.PictureBox42 = New System.Windows.Forms.PictureBox()
        Me.PictureBox43 = New System.Windows.Forms.PictureBox()
        Me.PictureBox44 = New System.Windows.Forms.PictureBox()
        Me.PictureBox45 = New System.Windows.Forms.PictureBox()
        Me.PictureBox46 = New System.Windows.Forms.PictureBox()
        Me.PictureBox47 = New System.Windows.Forms.PictureBox()
        Me.PictureBox48 = New System.Windows.Forms.PictureBox()
        Me.PictureBox49 = New System.Windows.Forms.PictureBox()
        Me.PictureBox50 = New System.Windows.Forms.PictureBox()
        Me.PictureBox51 = New System.Windows.Forms.PictureBox()
        Me.PictureBox52 = New System.Windows.Forms.PictureBox()
        Me.PictureBox53 = New System.Windows.Forms.PictureBox()
        Me.PictureBox54 = New System.Windows.Forms.PictureBox()
        Me.PictureBox55 = New System.Windows.Forms.PictureBox()
        Me.PictureBox56 = New System.Windows.Forms.PictureBox()
        Me.PictureBox57 = New System.Windows.Forms.PictureBox()
        Me.PictureBox58 = New System.Windows.Forms.PictureBox()
        Me.PictureBox59 = New System.Windows.Forms.PictureBox()
        Me.PictureBox60 = New System.Windows.Forms.PictureBox()
        Me.PictureBox61 = New System.Windows.Forms.PictureBox()
        Me.PictureBox62 = New System.Windows.Forms.PictureBox()
        Me.PictureBox63 = New System.Windows.Forms.PictureBox()
        Me.PictureBox64 = New System.Windows.Forms.PictureBox()
        Me.PictureBox65 = New System.Windows.Forms.PictureBox()
        Me.PictureBox66 = New System.Windows.Forms.PictureBox()
        Me.PictureBox67 = New System.Windows.Forms.PictureBox()
        Me.PictureBox68 = New System.Windows.Forms.PictureBox()
        Me.PictureBox69 = New System.Windows.Forms.PictureBox()
        Me.PictureBox70 = New System.Windows.Forms.PictureBox()
        Me.PictureBox71 = New System.Windows.Forms.PictureBox()
        Me.PictureBox72 = New System.Windows.Forms.PictureBox()
        Me.PictureBox73 = New System.Windows.Forms.PictureBox()
        Me.PictureBox74 = New System.Windows.Forms.PictureBox()
        Me.PictureBox75 = New System.Windows.Forms.PictureBox()
        Me.PictureBox76 = New System.Windows.Forms.PictureBox()
        Me.PictureBox77 = New System.Windows.Forms.PictureBox()
        Me.PictureBox78 = New System.Windows.Forms.PictureBox()
        Me.PictureBox79 = New System.Windows.Forms.PictureBox()
        Me.PictureBox80 = New System.Windows.Forms.PictureBox()
        Me.PictureBox81 = New System.Windows.Forms.PictureBox()
        Me.PictureBox82 = New System.Windows.Forms.PictureBox()
        Me.PictureBox83 = New System.Windows.Forms.PictureBox()
        Me.PictureBox84 = New System.Windows.Forms.PictureBox()
        Me.PictureBox85 = New System.Windows.Forms.PictureBox()
        Me.PictureBox86 = New System.Windows.Forms.PictureBox()
        Me.PictureBox87 = New System.Windows.Forms.PictureBox()
        Me.PictureBox88 = New System.Windows.Forms.PictureBox()
        Me.PictureBox89 = New System.Windows.Forms.PictureBox()
        Me.PictureBox90 = New System.Windows.Forms.PictureBox()
        Me.PictureBox91 = New System.Windows.Forms.PictureBox()
        Me.PictureBox92 = New System.Windows.Forms.PictureBox()
        Me.PictureBox93 = New System.Windows.Forms.PictureBox()
        Me.PictureBox94 = New System.Windows.Forms.PictureBox()
        Me.PictureBox95 = New System.Windows.Forms.PictureBox()
        Me.PictureBox96 = New System.Windows.Forms.PictureBox()
        Me.PictureBox97 = New System.Windows.Forms.PictureBox()
        Me.PictureBox98 = New System.Windows.Forms.PictureBox()
        Me.PictureBox99 = New System.Windows.Forms.PictureBox()
        Me.PictureBox100 = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.WebView21 = New Microsoft.Web.WebView2.WinForms.WebView2()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.ToolStrip6 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton10 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton25 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSplitButton2 = New System.Windows.Forms.ToolStripSplitButton()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripButton31 = New System.Windows.Forms.ToolStripButton()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.ToolStrip5 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton29 = New System.Windows.Forms.ToolStripButton()
        Me.WebView22 = New Microsoft.Web.WebView2.WinForms.WebView2()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.ToolStrip7 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton15 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton26 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton30 = New System.Windows.Forms.ToolStripSplitButton()
        Me.FontSizeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FontColorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripButton17 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton32 = New System.Windows.Forms.ToolStripButton()
        Me.RichTextBox3 = New System.Windows.Forms.RichTextBox()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.ToolStrip8 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton18 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton19 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton27 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton33 = New System.Windows.Forms.ToolStripButton()
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.ToolStrip3 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton21 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton28 = New System.Windows.Forms.ToolStripButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton3, Me.ToolStripComboBox1, Me.ToolStripButton12, Me.ToolStripButton11, Me.ToolStripButton4, Me.ToolStripButton13, Me.ToolStripButton14, Me.ToolStripButton7, Me.ToolStripSplitButton1, Me.ToolStripButton23, Me.ToolStripProgressBar1})
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Text = "Back"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Text = "Forward"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SetupToolStripMenuItem})
        Me.ToolStripButton3.Text = "Home"
        '
        'SetupToolStripMenuItem
        '
        Me.SetupToolStripMenuItem.Text = "Setup"
        '
        'ToolStripComboBox1
        '
        Me.ToolStripComboBox1.Size = New System.Drawing.Size(250, 25)
        '
        'ToolStripButton12
        '
        Me.ToolStripButton12.Text = "Search"
        '
        'ToolStripButton11
        '
        Me.ToolStripButton11.Text = "Browser"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.Text = "Images"
        '
        'ToolStripButton13
        '
        Me.ToolStripButton13.Text = "Gallery"
        '
        'ToolStripButton14
        '
        Me.ToolStripButton14.Text = "Hide gallery"
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.Text = "Links"
        '
        'ToolStripSplitButton1
        '
        Me.ToolStripSplitButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ClipBoardToolStripMenuItem, Me.TextToolStripMenuItem, Me.SaveToolStripMenuItem, Me.SaveasToolStripMenuItem, Me.SaveToolStripMenuItem1, Me.SaveAsToolStripMenuItem1})
        Me.ToolStripSplitButton1.Text = "File"
        '
        'ClipBoardToolStripMenuItem
        '
        Me.ClipBoardToolStripMenuItem.Text = "ClipBoard"
        '
        'TextToolStripMenuItem
        '
        Me.TextToolStripMenuItem.Text = "Text"
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Text = "Save text"
        '
        'SaveasToolStripMenuItem
        '
        Me.SaveasToolStripMenuItem.Text = "Save text as"
        '
        'SaveToolStripMenuItem1
        '
        Me.SaveToolStripMenuItem1.Text = "Save list"
        '
        'SaveAsToolStripMenuItem1
        '
        Me.SaveAsToolStripMenuItem1.Text = "Save list as"
        '
        'ToolStripButton23
        '
        Me.ToolStripButton23.Text = "Clear"
        '
        'ToolStripProgressBar1
        '
        Me.ToolStripProgressBar1.Visible = False
        '
        'ToolStrip2
        '
        Me.ToolStrip2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.ToolStripSeparator1, Me.ToolStripLabel3, Me.ToolStripLabel5, Me.ToolStripLabel6, Me.ToolStripLabel7, Me.ToolStripLabel2})
        '
        'Panel2
        '
        Me.Panel2.AutoScroll = True
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel2.Width = 300
        Me.Panel2.Controls.Add(Me.PictureBox1)
        Me.Panel2.Controls.Add(Me.PictureBox2)
        Me.Panel2.Controls.Add(Me.PictureBox3)
        Me.Panel2.Controls.Add(Me.PictureBox4)
        Me.Panel2.Controls.Add(Me.PictureBox5)
        Me.Panel2.Controls.Add(Me.PictureBox6)
        Me.Panel2.Controls.Add(Me.PictureBox7)
        Me.Panel2.Controls.Add(Me.PictureBox8)
        Me.Panel2.Controls.Add(Me.PictureBox9)
        Me.Panel2.Controls.Add(Me.PictureBox10)
        Me.Panel2.Controls.Add(Me.PictureBox11)
        Me.Panel2.Controls.Add(Me.PictureBox12)
        Me.Panel2.Controls.Add(Me.PictureBox13)
        Me.Panel2.Controls.Add(Me.PictureBox14)
        Me.Panel2.Controls.Add(Me.PictureBox15)
        Me.Panel2.Controls.Add(Me.PictureBox16)
        Me.Panel2.Controls.Add(Me.PictureBox17)
        Me.Panel2.Controls.Add(Me.PictureBox18)
        Me.Panel2.Controls.Add(Me.PictureBox19)
        Me.Panel2.Controls.Add(Me.PictureBox20)
        Me.Panel2.Controls.Add(Me.PictureBox21)
        Me.Panel2.Controls.Add(Me.PictureBox22)
        Me.Panel2.Controls.Add(Me.PictureBox23)
        Me.Panel2.Controls.Add(Me.PictureBox24)
        Me.Panel2.Controls.Add(Me.PictureBox25)
        Me.Panel2.Controls.Add(Me.PictureBox26)
        Me.Panel2.Controls.Add(Me.PictureBox27)
        Me.Panel2.Controls.Add(Me.PictureBox28)
        Me.Panel2.Controls.Add(Me.PictureBox29)
        Me.Panel2.Controls.Add(Me.PictureBox30)
        Me.Panel2.Controls.Add(Me.PictureBox31)
        Me.Panel2.Controls.Add(Me.PictureBox32)
        Me.Panel2.Controls.Add(Me.PictureBox33)
        Me.Panel2.Controls.Add(Me.PictureBox34)
        Me.Panel2.Controls.Add(Me.PictureBox35)
        Me.Panel2.Controls.Add(Me.PictureBox36)
        Me.Panel2.Controls.Add(Me.PictureBox37)
        Me.Panel2.Controls.Add(Me.PictureBox38)
        Me.Panel2.Controls.Add(Me.PictureBox39)
        Me.Panel2.Controls.Add(Me.PictureBox40)
        Me.Panel2.Controls.Add(Me.PictureBox41)
        Me.Panel2.Controls.Add(Me.PictureBox42)
        Me.Panel2.Controls.Add(Me.PictureBox43)
        Me.Panel2.Controls.Add(Me.PictureBox44)
        Me.Panel2.Controls.Add(Me.PictureBox45)
        Me.Panel2.Controls.Add(Me.PictureBox46)
        Me.Panel2.Controls.Add(Me.PictureBox47)
        Me.Panel2.Controls.Add(Me.PictureBox48)
        Me.Panel2.Controls.Add(Me.PictureBox49)
        Me.Panel2.Controls.Add(Me.PictureBox50)
        Me.Panel2.Controls.Add(Me.PictureBox51)
        Me.Panel2.Controls.Add(Me.PictureBox52)
        Me.Panel2.Controls.Add(Me.PictureBox53)
        Me.Panel2.Controls.Add(Me.PictureBox54)
        Me.Panel2.Controls.Add(Me.PictureBox55)
        Me.Panel2.Controls.Add(Me.PictureBox56)
        Me.Panel2.Controls.Add(Me.PictureBox57)
        Me.Panel2.Controls.Add(Me.PictureBox58)
        Me.Panel2.Controls.Add(Me.PictureBox59)
        Me.Panel2.Controls.Add(Me.PictureBox60)
        Me.Panel2.Controls.Add(Me.PictureBox61)
        Me.Panel2.Controls.Add(Me.PictureBox62)
        Me.Panel2.Controls.Add(Me.PictureBox63)
        Me.Panel2.Controls.Add(Me.PictureBox64)
        Me.Panel2.Controls.Add(Me.PictureBox65)
        Me.Panel2.Controls.Add(Me.PictureBox66)
        Me.Panel2.Controls.Add(Me.PictureBox67)
        Me.Panel2.Controls.Add(Me.PictureBox68)
        Me.Panel2.Controls.Add(Me.PictureBox69)
        Me.Panel2.Controls.Add(Me.PictureBox70)
        Me.Panel2.Controls.Add(Me.PictureBox71)
        Me.Panel2.Controls.Add(Me.PictureBox72)
        Me.Panel2.Controls.Add(Me.PictureBox73)
        Me.Panel2.Controls.Add(Me.PictureBox74)
        Me.Panel2.Controls.Add(Me.PictureBox75)
        Me.Panel2.Controls.Add(Me.PictureBox76)
        Me.Panel2.Controls.Add(Me.PictureBox77)
        Me.Panel2.Controls.Add(Me.PictureBox78)
        Me.Panel2.Controls.Add(Me.PictureBox79)
        Me.Panel2.Controls.Add(Me.PictureBox80)
        Me.Panel2.Controls.Add(Me.PictureBox81)
        Me.Panel2.Controls.Add(Me.PictureBox82)
        Me.Panel2.Controls.Add(Me.PictureBox83)
        Me.Panel2.Controls.Add(Me.PictureBox84)
        Me.Panel2.Controls.Add(Me.PictureBox85)
        Me.Panel2.Controls.Add(Me.PictureBox86)
        Me.Panel2.Controls.Add(Me.PictureBox87)
        Me.Panel2.Controls.Add(Me.PictureBox88)
        Me.Panel2.Controls.Add(Me.PictureBox89)
        Me.Panel2.Controls.Add(Me.PictureBox90)
        Me.Panel2.Controls.Add(Me.PictureBox91)
        Me.Panel2.Controls.Add(Me.PictureBox92)
        Me.Panel2.Controls.Add(Me.PictureBox93)
        Me.Panel2.Controls.Add(Me.PictureBox94)
        Me.Panel2.Controls.Add(Me.PictureBox95)
        Me.Panel2.Controls.Add(Me.PictureBox96)
        Me.Panel2.Controls.Add(Me.PictureBox97)
        Me.Panel2.Controls.Add(Me.PictureBox98)
        Me.Panel2.Controls.Add(Me.PictureBox99)
        Me.Panel2.Controls.Add(Me.PictureBox100)
        '
        'PictureBox1
        '
        Me.PictureBox1.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox2
        '
        Me.PictureBox2.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox3
        '
        Me.PictureBox3.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox4
        '
        Me.PictureBox4.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox5
        '
        Me.PictureBox5.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox6
        '
        Me.PictureBox6.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox7
        '
        Me.PictureBox7.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox8
        '
        Me.PictureBox8.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox9
        '
        Me.PictureBox9.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox10
        '
        Me.PictureBox10.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox11
        '
        Me.PictureBox11.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox12
        '
        Me.PictureBox12.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox13
        '
        Me.PictureBox13.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox14
        '
        Me.PictureBox14.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox15
        '
        Me.PictureBox15.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox16
        '
        Me.PictureBox16.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox17
        '
        Me.PictureBox17.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox18
        '
        Me.PictureBox18.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox19
        '
        Me.PictureBox19.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox20
        '
        Me.PictureBox20.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox21
        '
        Me.PictureBox21.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox22
        '
        Me.PictureBox22.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox23
        '
        Me.PictureBox23.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox24
        '
        Me.PictureBox24.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox25
        '
        Me.PictureBox25.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox26
        '
        Me.PictureBox26.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox27
        '
        Me.PictureBox27.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox28
        '
        Me.PictureBox28.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox29
        '
        Me.PictureBox29.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox30
        '
        Me.PictureBox30.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox31
        '
        Me.PictureBox31.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox32
        '
        Me.PictureBox32.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox33
        '
        Me.PictureBox33.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox34
        '
        Me.PictureBox34.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox34.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox35
        '
        Me.PictureBox35.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox36
        '
        Me.PictureBox36.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox36.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox37
        '
        Me.PictureBox37.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox37.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox38
        '
        Me.PictureBox38.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox38.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox39
        '
        Me.PictureBox39.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox39.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox40
        '
        Me.PictureBox40.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox40.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox41
        '
        Me.PictureBox41.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox41.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox42
        '
        Me.PictureBox42.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox42.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox43
        '
        Me.PictureBox43.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox43.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox44
        '
        Me.PictureBox44.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox44.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox45
        '
        Me.PictureBox45.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox45.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox46
        '
        Me.PictureBox46.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox46.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox47
        '
        Me.PictureBox47.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox47.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox48
        '
        Me.PictureBox48.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox48.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox49
        '
        Me.PictureBox49.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox49.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox50
        '
        Me.PictureBox50.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox50.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox51
        '
        Me.PictureBox51.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox51.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox52
        '
        Me.PictureBox52.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox52.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox53
        '
        Me.PictureBox53.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox53.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox54
        '
        Me.PictureBox54.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox54.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox55
        '
        Me.PictureBox55.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox55.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox56
        '
        Me.PictureBox56.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox56.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox57
        '
        Me.PictureBox57.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox57.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox58
        '
        Me.PictureBox58.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox58.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox59
        '
        Me.PictureBox59.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox59.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox60
        '
        Me.PictureBox60.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox60.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox61
        '
        Me.PictureBox61.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox61.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox62
        '
        Me.PictureBox62.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox62.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox63
        '
        Me.PictureBox63.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox63.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox64
        '
        Me.PictureBox64.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox64.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox65
        '
        Me.PictureBox65.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox65.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox66
        '
        Me.PictureBox66.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox66.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox67
        '
        Me.PictureBox67.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox67.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox68
        '
        Me.PictureBox68.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox68.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox69
        '
        Me.PictureBox69.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox69.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox70
        '
        Me.PictureBox70.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox70.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox71
        '
        Me.PictureBox71.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox71.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox72
        '
        Me.PictureBox72.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox72.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox73
        '
        Me.PictureBox73.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox73.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox74
        '
        Me.PictureBox74.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox74.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox75
        '
        Me.PictureBox75.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox75.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox76
        '
        Me.PictureBox76.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox76.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox77
        '
        Me.PictureBox77.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox77.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox78
        '
        Me.PictureBox78.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox78.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox79
        '
        Me.PictureBox79.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox79.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox80
        '
        Me.PictureBox80.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox80.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox81
        '
        Me.PictureBox81.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox81.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox82
        '
        Me.PictureBox82.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox82.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox83
        '
        Me.PictureBox83.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox83.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox84
        '
        Me.PictureBox84.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox84.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox85
        '
        Me.PictureBox85.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox85.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox86
        '
        Me.PictureBox86.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox86.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox87
        '
        Me.PictureBox87.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox87.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox88
        '
        Me.PictureBox88.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox88.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox89
        '
        Me.PictureBox89.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox89.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox90
        '
        Me.PictureBox90.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox90.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox91
        '
        Me.PictureBox91.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox91.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox92
        '
        Me.PictureBox92.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox92.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox93
        '
        Me.PictureBox93.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox93.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox94
        '
        Me.PictureBox94.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox94.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox95
        '
        Me.PictureBox95.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox95.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox96
        '
        Me.PictureBox96.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox96.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox97
        '
        Me.PictureBox97.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox97.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox98
        '
        Me.PictureBox98.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox98.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox99
        '
        Me.PictureBox99.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox99.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox100
        '
        Me.PictureBox100.Size = New System.Drawing.Size(130, 100)
        Me.PictureBox100.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.Panel4)
        Me.Panel1.Controls.Add(Me.Panel5)
        Me.Panel1.Controls.Add(Me.Panel6)
        Me.Panel1.Controls.Add(Me.Panel7)
        Me.Panel1.Controls.Add(Me.Panel8)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.WebView21)
        Me.Panel3.Controls.Add(Me.WebBrowser1)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        '
        'WebView21
        '
        Me.WebView21.Dock = System.Windows.Forms.DockStyle.Fill
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.RichTextBox1)
        Me.Panel4.Controls.Add(Me.ToolStrip6)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        '
        'ToolStrip6
        '
        Me.ToolStrip6.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton6, Me.ToolStripButton10, Me.ToolStripButton25, Me.ToolStripButton8, Me.ToolStripSplitButton2, Me.ToolStripButton31})
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.Text = "Browser"
        '
        'ToolStripButton10
        '
        Me.ToolStripButton10.Text = "Open"
        '
        'ToolStripButton25
        '
        Me.ToolStripButton25.Text = "Reload"
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.Text = "Clean"
        '
        'ToolStripSplitButton2
        '
        Me.ToolStripSplitButton2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripMenuItem2})
        Me.ToolStripSplitButton2.Text = "Save"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Text = "Save"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Text = "Save As"
        '
        'ToolStripButton31
        '
        Me.ToolStripButton31.Text = "Browser"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.WebView22)
        Me.Panel5.Controls.Add(Me.ToolStrip5)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        '
        'ToolStrip5
        '
        Me.ToolStrip5.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton5, Me.ToolStripButton9, Me.ToolStripButton29})
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.Text = "Browser"
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.Text = "Print"
        '
        'ToolStripButton29
        '
        Me.ToolStripButton29.Text = "Browser"
        '
        'WebView22
        '
        Me.WebView22.Dock = System.Windows.Forms.DockStyle.Fill
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.RichTextBox3)
        Me.Panel6.Controls.Add(Me.ToolStrip7)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        '
        'ToolStrip7
        '
        Me.ToolStrip7.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton15, Me.ToolStripButton26, Me.ToolStripButton30, Me.ToolStripButton17, Me.ToolStripButton32})
        '
        'ToolStripButton15
        '
        Me.ToolStripButton15.Text = "Browser"
        '
        'ToolStripButton26
        '
        Me.ToolStripButton26.Text = "Open"
        '
        'ToolStripButton30
        '
        Me.ToolStripButton30.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FontSizeToolStripMenuItem, Me.FontColorToolStripMenuItem})
        Me.ToolStripButton30.Text = "Font"
        '
        'FontSizeToolStripMenuItem
        '
        Me.FontSizeToolStripMenuItem.Text = "Font size"
        '
        'FontColorToolStripMenuItem
        '
        Me.FontColorToolStripMenuItem.Text = "Font color"
        '
        'ToolStripButton17
        '
        Me.ToolStripButton17.Text = "Browser"
        '
        'ToolStripButton32
        '
        Me.ToolStripButton32.Text = "Browser"
        '
        'RichTextBox3
        '
        Me.RichTextBox3.Dock = System.Windows.Forms.DockStyle.Fill
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.RichTextBox2)
        Me.Panel7.Controls.Add(Me.Button1)
        Me.Panel7.Controls.Add(Me.Button2)
        Me.Panel7.Controls.Add(Me.ToolStrip8)
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Size = New System.Drawing.Size(400, 220)
        '
        'ToolStrip8
        '
        Me.ToolStrip8.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton18, Me.ToolStripButton19, Me.ToolStripButton27, Me.ToolStripButton33})
        '
        'ToolStripButton18
        '
        Me.ToolStripButton18.Text = "Clear"
        '
        'ToolStripButton19
        '
        Me.ToolStripButton19.Text = "Clipboard"
        '
        'ToolStripButton27
        '
        Me.ToolStripButton27.Text = "Browser"
        '
        'ToolStripButton33
        '
        Me.ToolStripButton33.Text = "Browser"
        '
        'RichTextBox2
        '
        Me.RichTextBox2.Location = New System.Drawing.Point(10, 35)
        Me.RichTextBox2.Size = New System.Drawing.Size(378, 135)
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(232, 180)
        Me.Button1.Text = "Add"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(313, 180)
        Me.Button2.Text = "Cancel"
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.Label2)
        Me.Panel8.Controls.Add(Me.TextBox1)
        Me.Panel8.Controls.Add(Me.Button3)
        Me.Panel8.Controls.Add(Me.Button4)
        Me.Panel8.Controls.Add(Me.ToolStrip3)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        '
        'ToolStrip3
        '
        Me.ToolStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton21, Me.ToolStripButton28})
        '
        'ToolStripButton21
        '
        Me.ToolStripButton21.Text = "Close"
        '
        'ToolStripButton28
        '
        Me.ToolStripButton28.Text = "Browser"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 43)
        Me.Label2.Text = "Address:"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(80, 40)
        Me.TextBox1.Size = New System.Drawing.Size(400, 20)
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(80, 70)
        Me.Button3.Size = New System.Drawing.Size(100, 23)
        Me.Button3.Text = "Start page"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(190, 70)
        Me.Button4.Size = New System.Drawing.Size(100, 23)
        Me.Button4.Text = "Homepage"
        '
        'Form1
        '
        Me.ClientSize = New System.Drawing.Size(1000, 650)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.ToolStrip2)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Text = "Lector"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents PictureBox46 As PictureBox
    Friend WithEvents PictureBox47 As PictureBox
    Friend WithEvents PictureBox48 As PictureBox
    Friend WithEvents PictureBox49 As PictureBox
    Friend WithEvents PictureBox50 As PictureBox
    Friend WithEvents PictureBox51 As PictureBox
    Friend WithEvents PictureBox52 As PictureBox
    Friend WithEvents PictureBox53 As PictureBox
    Friend WithEvents PictureBox54 As PictureBox
    Friend WithEvents PictureBox55 As PictureBox
    Friend WithEvents PictureBox56 As PictureBox
    Friend WithEvents PictureBox57 As PictureBox
    Friend WithEvents PictureBox58 As PictureBox
    Friend WithEvents PictureBox59 As PictureBox
    Friend WithEvents PictureBox60 As PictureBox
    Friend WithEvents ToolStripButton4 As ToolStripButton
    Friend WithEvents ToolStrip2 As ToolStrip
    Friend WithEvents ToolStripLabel1 As ToolStripLabel
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents ToolStripLabel3 As ToolStripLabel
    Friend WithEvents ToolStrip1 As ToolStrip
    Friend WithEvents ToolStripSplitButton1 As ToolStripSplitButton
    Friend WithEvents ToolStripButton1 As ToolStripButton
    Friend WithEvents ToolStripButton2 As ToolStripButton
    Friend WithEvents ToolStripComboBox1 As ToolStripComboBox
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Panel3 As Panel
    Friend WithEvents WebBrowser1 As WebBrowser
    Friend WithEvents Panel5 As Panel
    Friend WithEvents ToolStrip5 As ToolStrip
    Friend WithEvents ToolStripButton5 As ToolStripButton
    Friend WithEvents WebView22 As Microsoft.Web.WebView2.WinForms.WebView2
    Friend WithEvents ToolStrip6 As ToolStrip
    Friend WithEvents ToolStripButton6 As ToolStripButton
    Friend WithEvents ToolStripButton7 As ToolStripButton
    Friend WithEvents RichTextBox1 As RichTextBox
    Friend WithEvents ToolStripButton8 As ToolStripButton
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDialog1 As PrintDialog
    Friend WithEvents PrintPreviewDialog1 As PrintPreviewDialog
    Friend WithEvents ToolStripButton11 As ToolStripButton
    Friend WithEvents ToolStripButton12 As ToolStripButton
    Friend WithEvents ToolStripButton13 As ToolStripButton
    Friend WithEvents ToolStripButton14 As ToolStripButton
    Friend WithEvents Panel6 As Panel
    Friend WithEvents ToolStrip7 As ToolStrip
    Friend WithEvents ToolStripButton15 As ToolStripButton
    Friend WithEvents RichTextBox2 As RichTextBox
    Friend WithEvents RichTextBox3 As RichTextBox
    Friend WithEvents Panel7 As Panel
    Friend WithEvents ToolStrip8 As ToolStrip
    Friend WithEvents ToolStripButton18 As ToolStripButton
    Friend WithEvents ToolStripButton19 As ToolStripButton
    Friend WithEvents Button2 As Button
    Friend WithEvents SaveAsToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ToolStripButton10 As ToolStripButton
    Friend WithEvents ToolStripButton3 As ToolStripSplitButton
    Friend WithEvents SetupToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripLabel2 As ToolStripLabel
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents Button4 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents WebView21 As Microsoft.Web.WebView2.WinForms.WebView2
    Friend WithEvents ToolStripButton9 As ToolStripButton
    Friend WithEvents ToolStripButton17 As ToolStripButton
    Friend WithEvents ToolStripButton27 As ToolStripButton
    Friend WithEvents ToolStripButton28 As ToolStripButton
    Friend WithEvents ToolStripButton29 As ToolStripButton
    Friend WithEvents ToolStripButton30 As ToolStripSplitButton
    Friend WithEvents FontSizeToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FontColorToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FontDialog1 As FontDialog
    Friend WithEvents ColorDialog1 As ColorDialog
    Friend WithEvents ToolStripButton31 As ToolStripButton
    Friend WithEvents ToolStripButton32 As ToolStripButton
    Friend WithEvents ToolStripButton33 As ToolStripButton
    Friend WithEvents ToolStripSplitButton2 As ToolStripSplitButton
    Friend WithEvents ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Panel2 As FlowLayoutPanel
    Friend WithEvents Panel8 As Panel
    Friend WithEvents ToolStrip3 As ToolStrip
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ToolStripProgressBar1 As ToolStripProgressBar
    Friend WithEvents ToolStripLabel5 As ToolStripLabel
    Friend WithEvents ToolStripLabel6 As ToolStripLabel
    Friend WithEvents ToolStripLabel7 As ToolStripLabel
    Friend WithEvents Button1 As Button
    Friend WithEvents ClipBoardToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TextToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SaveasToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents SaveFileDialog1 As SaveFileDialog
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents ToolStripButton21 As ToolStripButton
    Friend WithEvents ToolStripButton23 As ToolStripButton
    Friend WithEvents ToolStripButton25 As ToolStripButton
    Friend WithEvents ToolStripButton26 As ToolStripButton
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents PictureBox5 As PictureBox
    Friend WithEvents PictureBox6 As PictureBox
    Friend WithEvents PictureBox7 As PictureBox
    Friend WithEvents PictureBox8 As PictureBox
    Friend WithEvents PictureBox9 As PictureBox
    Friend WithEvents PictureBox10 As PictureBox
    Friend WithEvents PictureBox11 As PictureBox
    Friend WithEvents PictureBox12 As PictureBox
    Friend WithEvents PictureBox13 As PictureBox
    Friend WithEvents PictureBox14 As PictureBox
    Friend WithEvents PictureBox15 As PictureBox
    Friend WithEvents PictureBox16 As PictureBox
    Friend WithEvents PictureBox17 As PictureBox
    Friend WithEvents PictureBox18 As PictureBox
    Friend WithEvents PictureBox19 As PictureBox
    Friend WithEvents PictureBox20 As PictureBox
    Friend WithEvents PictureBox21 As PictureBox
    Friend WithEvents PictureBox22 As PictureBox
    Friend WithEvents PictureBox23 As PictureBox
    Friend WithEvents PictureBox24 As PictureBox
    Friend WithEvents PictureBox25 As PictureBox
    Friend WithEvents PictureBox26 As PictureBox
    Friend WithEvents PictureBox27 As PictureBox
    Friend WithEvents PictureBox28 As PictureBox
    Friend WithEvents PictureBox29 As PictureBox
    Friend WithEvents PictureBox30 As PictureBox
    Friend WithEvents PictureBox31 As PictureBox
    Friend WithEvents PictureBox32 As PictureBox
    Friend WithEvents PictureBox33 As PictureBox
    Friend WithEvents PictureBox34 As PictureBox
    Friend WithEvents PictureBox35 As PictureBox
    Friend WithEvents PictureBox36 As PictureBox
    Friend WithEvents PictureBox37 As PictureBox
    Friend WithEvents PictureBox38 As PictureBox
    Friend WithEvents PictureBox39 As PictureBox
    Friend WithEvents PictureBox40 As PictureBox
    Friend WithEvents PictureBox41 As PictureBox
    Friend WithEvents PictureBox42 As PictureBox
    Friend WithEvents PictureBox43 As PictureBox
    Friend WithEvents PictureBox44 As PictureBox
    Friend WithEvents PictureBox45 As PictureBox
    Friend WithEvents PictureBox61 As PictureBox
    Friend WithEvents PictureBox62 As PictureBox
    Friend WithEvents PictureBox63 As PictureBox
    Friend WithEvents PictureBox64 As PictureBox
    Friend WithEvents PictureBox65 As PictureBox
    Friend WithEvents PictureBox66 As PictureBox
    Friend WithEvents PictureBox67 As PictureBox
    Friend WithEvents PictureBox68 As PictureBox
    Friend WithEvents PictureBox69 As PictureBox
    Friend WithEvents PictureBox70 As PictureBox
    Friend WithEvents PictureBox71 As PictureBox
    Friend WithEvents PictureBox72 As PictureBox
    Friend WithEvents PictureBox73 As PictureBox
    Friend WithEvents PictureBox74 As PictureBox
    Friend WithEvents PictureBox75 As PictureBox
    Friend WithEvents PictureBox76 As PictureBox
    Friend WithEvents PictureBox77 As PictureBox
    Friend WithEvents PictureBox78 As PictureBox
    Friend WithEvents PictureBox79 As PictureBox
    Friend WithEvents PictureBox80 As PictureBox
    Friend WithEvents PictureBox81 As PictureBox
    Friend WithEvents PictureBox82 As PictureBox
    Friend WithEvents PictureBox83 As PictureBox
    Friend WithEvents PictureBox84 As PictureBox
    Friend WithEvents PictureBox85 As PictureBox
    Friend WithEvents PictureBox86 As PictureBox
    Friend WithEvents PictureBox87 As PictureBox
    Friend WithEvents PictureBox88 As PictureBox
    Friend WithEvents PictureBox89 As PictureBox
    Friend WithEvents PictureBox90 As PictureBox
    Friend WithEvents PictureBox91 As PictureBox
    Friend WithEvents PictureBox92 As PictureBox
    Friend WithEvents PictureBox93 As PictureBox
    Friend WithEvents PictureBox94 As PictureBox
    Friend WithEvents PictureBox95 As PictureBox
    Friend WithEvents PictureBox96 As PictureBox
    Friend WithEvents PictureBox97 As PictureBox
    Friend WithEvents PictureBox98 As PictureBox
    Friend WithEvents PictureBox99 As PictureBox
    Friend WithEvents PictureBox100 As PictureBox
End Class
