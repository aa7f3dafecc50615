Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Button50 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.Button49 = New System.Windows.Forms.Button()
        Me.Button48 = New System.Windows.Forms.Button()
        Me.Button47 = New System.Windows.Forms.Button()
        Me.Button46 = New System.Windows.Forms.Button()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Button45 = New System.Windows.Forms.Button()
        Me.Button44 = New System.Windows.Forms.Button()
        Me.Button39 = New System.Windows.Forms.Button()
        Me.Button38 = New System.Windows.Forms.Button()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Button37 = New System.Windows.Forms.Button()
        Me.Button36 = New System.Windows.Forms.Button()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.HScrollBar2 = New System.Windows.Forms.HScrollBar()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.HScrollBar1 = New System.Windows.Forms.HScrollBar()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.UrlTextBox = New System.Windows.Forms.TextBox()
        Me.OpenURLbutton = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.ListBox3 = New System.Windows.Forms.ListBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.favurl1 = New System.Windows.Forms.TextBox()
        Me.favname12 = New System.Windows.Forms.TextBox()
        Me.favname11 = New System.Windows.Forms.TextBox()
        Me.favname10 = New System.Windows.Forms.TextBox()
        Me.favname9 = New System.Windows.Forms.TextBox()
        Me.favname8 = New System.Windows.Forms.TextBox()
        Me.favname7 = New System.Windows.Forms.TextBox()
        Me.favname6 = New System.Windows.Forms.TextBox()
        Me.favname5 = New System.Windows.Forms.TextBox()
        Me.favname4 = New System.Windows.Forms.TextBox()
        Me.favname3 = New System.Windows.Forms.TextBox()
        Me.favname2 = New System.Windows.Forms.TextBox()
        Me.favname1 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Button35 = New System.Windows.Forms.Button()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SYFMainMenuHelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SYFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SYFURLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SYFExtensionFiltersHelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SYFTimerHelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SYFFavoritesHelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SYFURLViewerHelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SYFPasswordAdToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.VisitSYFOnTheInternetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenURLfiledialog = New System.Windows.Forms.OpenFileDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.Button40 = New System.Windows.Forms.Button()
        Me.Button41 = New System.Windows.Forms.Button()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Button42 = New System.Windows.Forms.Button()
        Me.Button43 = New System.Windows.Forms.Button()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.SpecialConsiderationsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SpecialConsiderationsManualToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage10.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage10)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Location = New System.Drawing.Point(0, 27)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(808, 660)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Button50)
        Me.TabPage1.Controls.Add(Me.Button24)
        Me.TabPage1.Controls.Add(Me.PictureBox2)
        Me.TabPage1.Controls.Add(Me.CheckBox9)
        Me.TabPage1.Controls.Add(Me.CheckBox8)
        Me.TabPage1.Controls.Add(Me.CheckBox7)
        Me.TabPage1.Controls.Add(Me.CheckBox6)
        Me.TabPage1.Controls.Add(Me.CheckBox5)
        Me.TabPage1.Controls.Add(Me.CheckBox4)
        Me.TabPage1.Controls.Add(Me.CheckBox3)
        Me.TabPage1.Controls.Add(Me.Button2)
        Me.TabPage1.Controls.Add(Me.CheckBox1)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(800, 634)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Main"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Button50
        '
        Me.Button50.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button50.Location = New System.Drawing.Point(9, 404)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(230, 177)
        Me.Button50.TabIndex = 13
        Me.Button50.Text = "Button50"
        Me.Button50.UseVisualStyleBackColor = False
        '
        'Button24
        '
        Me.Button24.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button24.Location = New System.Drawing.Point(547, 367)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(177, 37)
        Me.Button24.TabIndex = 12
        Me.Button24.Text = "Restart Browser"
        Me.Button24.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = CType(resources.GetObject("PictureBox2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Location = New System.Drawing.Point(547, 404)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(177, 177)
        Me.PictureBox2.TabIndex = 11
        Me.PictureBox2.TabStop = False
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Checked = True
        Me.CheckBox9.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox9.Location = New System.Drawing.Point(9, 255)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(231, 24)
        Me.CheckBox9.TabIndex = 10
        Me.CheckBox9.Text = "Error Page Redirect Enabled"
        Me.CheckBox9.UseVisualStyleBackColor = True
        Me.CheckBox9.Visible = False
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Checked = True
        Me.CheckBox8.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox8.Location = New System.Drawing.Point(9, 225)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(237, 24)
        Me.CheckBox8.TabIndex = 9
        Me.CheckBox8.Text = "URL Extension Filter Enabled"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Checked = True
        Me.CheckBox7.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox7.Location = New System.Drawing.Point(9, 195)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(163, 24)
        Me.CheckBox7.TabIndex = 8
        Me.CheckBox7.Text = "URL Filter Enabled"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Checked = True
        Me.CheckBox6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox6.Location = New System.Drawing.Point(9, 165)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(230, 24)
        Me.CheckBox6.TabIndex = 7
        Me.CheckBox6.Text = "URL Badword Filter Enabled"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Checked = True
        Me.CheckBox5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox5.Location = New System.Drawing.Point(9, 135)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(193, 24)
        Me.CheckBox5.TabIndex = 6
        Me.CheckBox5.Text = "Badword Filter Enabled"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Checked = True
        Me.CheckBox4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox4.Location = New System.Drawing.Point(9, 105)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(178, 24)
        Me.CheckBox4.TabIndex = 5
        Me.CheckBox4.Text = "Web Logger Enabled"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Checked = True
        Me.CheckBox3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox3.Location = New System.Drawing.Point(9, 75)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(144, 24)
        Me.CheckBox3.TabIndex = 4
        Me.CheckBox3.Text = "Printing Enabled"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(9, 318)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(230, 51)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "Save Menu Changes"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(9, 45)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(473, 24)
        Me.CheckBox1.TabIndex = 2
        Me.CheckBox1.Text = "Browsing enabled by manualy entering URL in web address bar"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(333, 24)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Main Menu - SYF Administration Panel"
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.Button49)
        Me.TabPage10.Controls.Add(Me.Button48)
        Me.TabPage10.Controls.Add(Me.Button47)
        Me.TabPage10.Controls.Add(Me.Button46)
        Me.TabPage10.Controls.Add(Me.Label42)
        Me.TabPage10.Controls.Add(Me.Label41)
        Me.TabPage10.Controls.Add(Me.Button45)
        Me.TabPage10.Controls.Add(Me.Button44)
        Me.TabPage10.Controls.Add(Me.Button39)
        Me.TabPage10.Controls.Add(Me.Button38)
        Me.TabPage10.Controls.Add(Me.Label37)
        Me.TabPage10.Controls.Add(Me.Label36)
        Me.TabPage10.Controls.Add(Me.Button37)
        Me.TabPage10.Controls.Add(Me.Button36)
        Me.TabPage10.Controls.Add(Me.Label35)
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(800, 634)
        Me.TabPage10.TabIndex = 9
        Me.TabPage10.Text = "Quick Setup"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'Button49
        '
        Me.Button49.Location = New System.Drawing.Point(496, 231)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(157, 102)
        Me.Button49.TabIndex = 20
        Me.Button49.Text = "Button49"
        Me.Button49.UseVisualStyleBackColor = True
        '
        'Button48
        '
        Me.Button48.Location = New System.Drawing.Point(333, 231)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(157, 102)
        Me.Button48.TabIndex = 19
        Me.Button48.Text = "Button48"
        Me.Button48.UseVisualStyleBackColor = True
        '
        'Button47
        '
        Me.Button47.Location = New System.Drawing.Point(170, 231)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(157, 102)
        Me.Button47.TabIndex = 18
        Me.Button47.Text = "Button47"
        Me.Button47.UseVisualStyleBackColor = True
        '
        'Button46
        '
        Me.Button46.Location = New System.Drawing.Point(7, 231)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(157, 102)
        Me.Button46.TabIndex = 17
        Me.Button46.Text = "Button46"
        Me.Button46.UseVisualStyleBackColor = True
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(4, 194)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(437, 16)
        Me.Label42.TabIndex = 16
        Me.Label42.Text = "Click on one of these buttons to reset the word list to the selected word list"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(3, 170)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(234, 24)
        Me.Label41.TabIndex = 15
        Me.Label41.Text = "Word List Selection / Reset"
        '
        'Button45
        '
        Me.Button45.Location = New System.Drawing.Point(496, 103)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(157, 50)
        Me.Button45.TabIndex = 14
        Me.Button45.Text = "Full Internet Control"
        Me.Button45.UseVisualStyleBackColor = True
        '
        'Button44
        '
        Me.Button44.Location = New System.Drawing.Point(333, 103)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(157, 50)
        Me.Button44.TabIndex = 13
        Me.Button44.Text = "Tight Control"
        Me.Button44.UseVisualStyleBackColor = True
        '
        'Button39
        '
        Me.Button39.Location = New System.Drawing.Point(170, 103)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(157, 50)
        Me.Button39.TabIndex = 12
        Me.Button39.Text = "Moderate Control"
        Me.Button39.UseVisualStyleBackColor = True
        '
        'Button38
        '
        Me.Button38.Location = New System.Drawing.Point(7, 103)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(157, 50)
        Me.Button38.TabIndex = 11
        Me.Button38.Text = "Relaxed Control"
        Me.Button38.UseVisualStyleBackColor = True
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(4, 73)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(346, 16)
        Me.Label37.TabIndex = 10
        Me.Label37.Text = "Click on one of these buttons to import a EZ-Setup setting."
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(3, 49)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(161, 24)
        Me.Label36.TabIndex = 9
        Me.Label36.Text = "EZ-Setup Settings"
        '
        'Button37
        '
        Me.Button37.Location = New System.Drawing.Point(-14, 36)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(829, 8)
        Me.Button37.TabIndex = 8
        Me.Button37.Text = "Button37"
        Me.Button37.UseVisualStyleBackColor = True
        '
        'Button36
        '
        Me.Button36.Location = New System.Drawing.Point(-14, 159)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(829, 8)
        Me.Button36.TabIndex = 7
        Me.Button36.Text = "Button36"
        Me.Button36.UseVisualStyleBackColor = True
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(3, 3)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(113, 24)
        Me.Label35.TabIndex = 2
        Me.Label35.Text = "Quick Setup"
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Label15)
        Me.TabPage5.Controls.Add(Me.HScrollBar2)
        Me.TabPage5.Controls.Add(Me.Button3)
        Me.TabPage5.Controls.Add(Me.Label14)
        Me.TabPage5.Controls.Add(Me.HScrollBar1)
        Me.TabPage5.Controls.Add(Me.CheckBox2)
        Me.TabPage5.Controls.Add(Me.Label5)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(800, 634)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Timer"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(3, 261)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(170, 24)
        Me.Label15.TabIndex = 7
        Me.Label15.Text = "Restart Wait 0 Hour"
        '
        'HScrollBar2
        '
        Me.HScrollBar2.Location = New System.Drawing.Point(7, 285)
        Me.HScrollBar2.Maximum = 32
        Me.HScrollBar2.Name = "HScrollBar2"
        Me.HScrollBar2.Size = New System.Drawing.Size(778, 64)
        Me.HScrollBar2.TabIndex = 6
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(7, 382)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(145, 76)
        Me.Button3.TabIndex = 5
        Me.Button3.Text = "Save Timer Setup"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(3, 117)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(220, 24)
        Me.Label14.TabIndex = 4
        Me.Label14.Text = "Timer Duration 5 Minutes"
        '
        'HScrollBar1
        '
        Me.HScrollBar1.LargeChange = 5
        Me.HScrollBar1.Location = New System.Drawing.Point(7, 141)
        Me.HScrollBar1.Maximum = 189
        Me.HScrollBar1.Minimum = 5
        Me.HScrollBar1.Name = "HScrollBar1"
        Me.HScrollBar1.Size = New System.Drawing.Size(778, 64)
        Me.HScrollBar1.SmallChange = 5
        Me.HScrollBar1.TabIndex = 3
        Me.HScrollBar1.Value = 5
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox2.Location = New System.Drawing.Point(7, 54)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(130, 24)
        Me.CheckBox2.TabIndex = 2
        Me.CheckBox2.Text = "Timer Enabled"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(3, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(59, 24)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "Timer"
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.Label23)
        Me.TabPage7.Controls.Add(Me.PictureBox3)
        Me.TabPage7.Controls.Add(Me.Label22)
        Me.TabPage7.Controls.Add(Me.PictureBox1)
        Me.TabPage7.Controls.Add(Me.UrlTextBox)
        Me.TabPage7.Controls.Add(Me.OpenURLbutton)
        Me.TabPage7.Controls.Add(Me.Label7)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(800, 634)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "URL File Viewer"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(287, 14)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(245, 25)
        Me.Label23.TabIndex = 7
        Me.Label23.Text = "Delete URL Viewer Files"
        '
        'PictureBox3
        '
        Me.PictureBox3.BackgroundImage = CType(resources.GetObject("PictureBox3.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox3.Location = New System.Drawing.Point(239, 3)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(48, 50)
        Me.PictureBox3.TabIndex = 6
        Me.PictureBox3.TabStop = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(606, 14)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(175, 25)
        Me.Label22.TabIndex = 5
        Me.Label22.Text = "Print URL Viewer"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox1.InitialImage = CType(resources.GetObject("PictureBox1.InitialImage"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(545, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(68, 50)
        Me.PictureBox1.TabIndex = 4
        Me.PictureBox1.TabStop = False
        '
        'UrlTextBox
        '
        Me.UrlTextBox.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UrlTextBox.Location = New System.Drawing.Point(0, 57)
        Me.UrlTextBox.Multiline = True
        Me.UrlTextBox.Name = "UrlTextBox"
        Me.UrlTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.UrlTextBox.Size = New System.Drawing.Size(800, 574)
        Me.UrlTextBox.TabIndex = 3
        '
        'OpenURLbutton
        '
        Me.OpenURLbutton.Location = New System.Drawing.Point(3, 27)
        Me.OpenURLbutton.Name = "OpenURLbutton"
        Me.OpenURLbutton.Size = New System.Drawing.Size(146, 23)
        Me.OpenURLbutton.TabIndex = 2
        Me.OpenURLbutton.Text = "Open URL File"
        Me.OpenURLbutton.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(3, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(146, 24)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "URL File Viewer"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label18)
        Me.TabPage2.Controls.Add(Me.Button9)
        Me.TabPage2.Controls.Add(Me.Label17)
        Me.TabPage2.Controls.Add(Me.Button8)
        Me.TabPage2.Controls.Add(Me.TextBox13)
        Me.TabPage2.Controls.Add(Me.Label16)
        Me.TabPage2.Controls.Add(Me.Button7)
        Me.TabPage2.Controls.Add(Me.TextBox12)
        Me.TabPage2.Controls.Add(Me.ListBox1)
        Me.TabPage2.Controls.Add(Me.Button4)
        Me.TabPage2.Controls.Add(Me.Label2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(800, 634)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Word Filters"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(440, 473)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(181, 24)
        Me.Label18.TabIndex = 11
        Me.Label18.Text = "Save Word Filter List"
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(417, 500)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(229, 49)
        Me.Button9.TabIndex = 10
        Me.Button9.Text = "Save Word Filter List"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(406, 262)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(252, 24)
        Me.Label17.TabIndex = 9
        Me.Label17.Text = "Remove Word from Filter List"
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(417, 342)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(229, 34)
        Me.Button8.TabIndex = 8
        Me.Button8.Text = "Remove Filter Word"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(417, 303)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(230, 20)
        Me.TextBox13.TabIndex = 7
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(434, 60)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(194, 24)
        Me.Label16.TabIndex = 6
        Me.Label16.Text = "Add Word to Filter List"
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(417, 140)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(229, 34)
        Me.Button7.TabIndex = 5
        Me.Button7.Text = "Add Word to Filter List"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(417, 101)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(230, 20)
        Me.TextBox12.TabIndex = 4
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(8, 101)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(206, 524)
        Me.ListBox1.TabIndex = 3
        Me.ListBox1.Visible = False
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(7, 35)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(208, 49)
        Me.Button4.TabIndex = 2
        Me.Button4.Text = "Show Word Filter List"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(3, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(111, 24)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Word Filters"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Label24)
        Me.TabPage3.Controls.Add(Me.Button25)
        Me.TabPage3.Controls.Add(Me.Label25)
        Me.TabPage3.Controls.Add(Me.Button26)
        Me.TabPage3.Controls.Add(Me.TextBox17)
        Me.TabPage3.Controls.Add(Me.Label26)
        Me.TabPage3.Controls.Add(Me.Button27)
        Me.TabPage3.Controls.Add(Me.TextBox18)
        Me.TabPage3.Controls.Add(Me.Button5)
        Me.TabPage3.Controls.Add(Me.ListBox2)
        Me.TabPage3.Controls.Add(Me.Label3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(800, 634)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "URL Filters"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(446, 471)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(171, 24)
        Me.Label24.TabIndex = 19
        Me.Label24.Text = "Save URL Filter List"
        '
        'Button25
        '
        Me.Button25.Location = New System.Drawing.Point(417, 500)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(229, 49)
        Me.Button25.TabIndex = 18
        Me.Button25.Text = "Save URL Filter List"
        Me.Button25.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(431, 267)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(204, 24)
        Me.Label25.TabIndex = 17
        Me.Label25.Text = "Remove From URL List"
        '
        'Button26
        '
        Me.Button26.Location = New System.Drawing.Point(417, 342)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(229, 34)
        Me.Button26.TabIndex = 16
        Me.Button26.Text = "Remove URL Filter"
        Me.Button26.UseVisualStyleBackColor = True
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(417, 303)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(230, 20)
        Me.TextBox17.TabIndex = 15
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(435, 66)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(189, 24)
        Me.Label26.TabIndex = 14
        Me.Label26.Text = "Add Word to URL List"
        '
        'Button27
        '
        Me.Button27.Location = New System.Drawing.Point(417, 140)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(229, 34)
        Me.Button27.TabIndex = 13
        Me.Button27.Text = "Add URL to blocked list"
        Me.Button27.UseVisualStyleBackColor = True
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(417, 101)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(230, 20)
        Me.TextBox18.TabIndex = 12
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(7, 35)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(208, 49)
        Me.Button5.TabIndex = 5
        Me.Button5.Text = "Show URL Filter List"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'ListBox2
        '
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.Location = New System.Drawing.Point(8, 101)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(206, 524)
        Me.ListBox2.TabIndex = 4
        Me.ListBox2.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(3, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(101, 24)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "URL Filters"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Label27)
        Me.TabPage4.Controls.Add(Me.Button28)
        Me.TabPage4.Controls.Add(Me.Label28)
        Me.TabPage4.Controls.Add(Me.Button29)
        Me.TabPage4.Controls.Add(Me.TextBox19)
        Me.TabPage4.Controls.Add(Me.Label29)
        Me.TabPage4.Controls.Add(Me.Button30)
        Me.TabPage4.Controls.Add(Me.TextBox20)
        Me.TabPage4.Controls.Add(Me.ListBox3)
        Me.TabPage4.Controls.Add(Me.Button6)
        Me.TabPage4.Controls.Add(Me.Label4)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(800, 634)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Extension Filters"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(440, 473)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(181, 24)
        Me.Label27.TabIndex = 27
        Me.Label27.Text = "Save Word Filter List"
        '
        'Button28
        '
        Me.Button28.Location = New System.Drawing.Point(417, 500)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(229, 49)
        Me.Button28.TabIndex = 26
        Me.Button28.Text = "Save Word Filter List"
        Me.Button28.UseVisualStyleBackColor = True
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(406, 262)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(252, 24)
        Me.Label28.TabIndex = 25
        Me.Label28.Text = "Remove Word from Filter List"
        '
        'Button29
        '
        Me.Button29.Location = New System.Drawing.Point(417, 342)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(229, 34)
        Me.Button29.TabIndex = 24
        Me.Button29.Text = "Remove Filter Word"
        Me.Button29.UseVisualStyleBackColor = True
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(417, 303)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(230, 20)
        Me.TextBox19.TabIndex = 23
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(416, 60)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(232, 24)
        Me.Label29.TabIndex = 22
        Me.Label29.Text = "Add Extension to Filter List"
        '
        'Button30
        '
        Me.Button30.Location = New System.Drawing.Point(417, 140)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(229, 34)
        Me.Button30.TabIndex = 21
        Me.Button30.Text = "Add Extension to Blocked List"
        Me.Button30.UseVisualStyleBackColor = True
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(417, 101)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(230, 20)
        Me.TextBox20.TabIndex = 20
        '
        'ListBox3
        '
        Me.ListBox3.FormattingEnabled = True
        Me.ListBox3.Location = New System.Drawing.Point(8, 101)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.Size = New System.Drawing.Size(206, 524)
        Me.ListBox3.TabIndex = 7
        Me.ListBox3.Visible = False
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(7, 35)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(208, 49)
        Me.Button6.TabIndex = 6
        Me.Button6.Text = "Show URL Extension Filter List"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(3, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(149, 24)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Extension Filters"
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.Button21)
        Me.TabPage6.Controls.Add(Me.Button20)
        Me.TabPage6.Controls.Add(Me.Button19)
        Me.TabPage6.Controls.Add(Me.Button18)
        Me.TabPage6.Controls.Add(Me.Button17)
        Me.TabPage6.Controls.Add(Me.Button16)
        Me.TabPage6.Controls.Add(Me.Button15)
        Me.TabPage6.Controls.Add(Me.Button14)
        Me.TabPage6.Controls.Add(Me.Button13)
        Me.TabPage6.Controls.Add(Me.Button12)
        Me.TabPage6.Controls.Add(Me.Button11)
        Me.TabPage6.Controls.Add(Me.Button10)
        Me.TabPage6.Controls.Add(Me.Button1)
        Me.TabPage6.Controls.Add(Me.Label13)
        Me.TabPage6.Controls.Add(Me.Label12)
        Me.TabPage6.Controls.Add(Me.Label11)
        Me.TabPage6.Controls.Add(Me.Label10)
        Me.TabPage6.Controls.Add(Me.Label9)
        Me.TabPage6.Controls.Add(Me.Label8)
        Me.TabPage6.Controls.Add(Me.TextBox11)
        Me.TabPage6.Controls.Add(Me.TextBox10)
        Me.TabPage6.Controls.Add(Me.TextBox9)
        Me.TabPage6.Controls.Add(Me.TextBox8)
        Me.TabPage6.Controls.Add(Me.TextBox7)
        Me.TabPage6.Controls.Add(Me.TextBox6)
        Me.TabPage6.Controls.Add(Me.TextBox5)
        Me.TabPage6.Controls.Add(Me.TextBox4)
        Me.TabPage6.Controls.Add(Me.TextBox3)
        Me.TabPage6.Controls.Add(Me.TextBox2)
        Me.TabPage6.Controls.Add(Me.TextBox1)
        Me.TabPage6.Controls.Add(Me.favurl1)
        Me.TabPage6.Controls.Add(Me.favname12)
        Me.TabPage6.Controls.Add(Me.favname11)
        Me.TabPage6.Controls.Add(Me.favname10)
        Me.TabPage6.Controls.Add(Me.favname9)
        Me.TabPage6.Controls.Add(Me.favname8)
        Me.TabPage6.Controls.Add(Me.favname7)
        Me.TabPage6.Controls.Add(Me.favname6)
        Me.TabPage6.Controls.Add(Me.favname5)
        Me.TabPage6.Controls.Add(Me.favname4)
        Me.TabPage6.Controls.Add(Me.favname3)
        Me.TabPage6.Controls.Add(Me.favname2)
        Me.TabPage6.Controls.Add(Me.favname1)
        Me.TabPage6.Controls.Add(Me.Label6)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(800, 634)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Favorites"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'Button21
        '
        Me.Button21.Location = New System.Drawing.Point(686, 394)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(68, 20)
        Me.Button21.TabIndex = 44
        Me.Button21.Text = "Clear"
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Button20
        '
        Me.Button20.Location = New System.Drawing.Point(686, 342)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(68, 20)
        Me.Button20.TabIndex = 43
        Me.Button20.Text = "Clear"
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.Location = New System.Drawing.Point(686, 289)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(68, 20)
        Me.Button19.TabIndex = 42
        Me.Button19.Text = "Clear"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(686, 262)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(68, 20)
        Me.Button18.TabIndex = 41
        Me.Button18.Text = "Clear"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(686, 237)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(68, 20)
        Me.Button17.TabIndex = 40
        Me.Button17.Text = "Clear"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(686, 211)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(68, 20)
        Me.Button16.TabIndex = 39
        Me.Button16.Text = "Clear"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(686, 185)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(68, 20)
        Me.Button15.TabIndex = 38
        Me.Button15.Text = "Clear"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(686, 159)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(68, 20)
        Me.Button14.TabIndex = 37
        Me.Button14.Text = "Clear"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(686, 133)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(68, 20)
        Me.Button13.TabIndex = 36
        Me.Button13.Text = "Clear"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(686, 107)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(68, 20)
        Me.Button12.TabIndex = 35
        Me.Button12.Text = "Clear"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(686, 81)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(68, 20)
        Me.Button11.TabIndex = 34
        Me.Button11.Text = "Clear"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(686, 55)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(68, 20)
        Me.Button10.TabIndex = 33
        Me.Button10.Text = "Clear"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(13, 442)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(257, 35)
        Me.Button1.TabIndex = 32
        Me.Button1.Text = "Save Changes"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(431, 379)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(66, 13)
        Me.Label13.TabIndex = 31
        Me.Label13.Text = "Search URL"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(431, 327)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(60, 13)
        Me.Label12.TabIndex = 30
        Me.Label12.Text = "Home URL"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(85, 379)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(93, 13)
        Me.Label11.TabIndex = 29
        Me.Label11.Text = "Search Site Name"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(85, 327)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(87, 13)
        Me.Label10.TabIndex = 28
        Me.Label10.Text = "Home Site Name"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(431, 39)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(70, 13)
        Me.Label9.TabIndex = 27
        Me.Label9.Text = "Favorite URL"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(85, 39)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(76, 13)
        Me.Label8.TabIndex = 26
        Me.Label8.Text = "Favorite Name"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(277, 395)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(403, 20)
        Me.TextBox11.TabIndex = 22
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(277, 343)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(403, 20)
        Me.TextBox10.TabIndex = 21
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(277, 289)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(403, 20)
        Me.TextBox9.TabIndex = 20
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(277, 263)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(403, 20)
        Me.TextBox8.TabIndex = 18
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(277, 237)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(403, 20)
        Me.TextBox7.TabIndex = 16
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(277, 211)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(403, 20)
        Me.TextBox6.TabIndex = 14
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(277, 185)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(403, 20)
        Me.TextBox5.TabIndex = 12
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(277, 159)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(403, 20)
        Me.TextBox4.TabIndex = 10
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(277, 133)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(403, 20)
        Me.TextBox3.TabIndex = 8
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(277, 107)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(403, 20)
        Me.TextBox2.TabIndex = 6
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(277, 81)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(403, 20)
        Me.TextBox1.TabIndex = 4
        '
        'favurl1
        '
        Me.favurl1.Location = New System.Drawing.Point(277, 55)
        Me.favurl1.Name = "favurl1"
        Me.favurl1.Size = New System.Drawing.Size(403, 20)
        Me.favurl1.TabIndex = 2
        '
        'favname12
        '
        Me.favname12.Location = New System.Drawing.Point(12, 395)
        Me.favname12.Name = "favname12"
        Me.favname12.Size = New System.Drawing.Size(259, 20)
        Me.favname12.TabIndex = 13
        Me.favname12.Text = "SEARCH"
        '
        'favname11
        '
        Me.favname11.Location = New System.Drawing.Point(12, 343)
        Me.favname11.Name = "favname11"
        Me.favname11.Size = New System.Drawing.Size(259, 20)
        Me.favname11.TabIndex = 12
        Me.favname11.Text = "HOME"
        '
        'favname10
        '
        Me.favname10.Location = New System.Drawing.Point(12, 289)
        Me.favname10.Name = "favname10"
        Me.favname10.Size = New System.Drawing.Size(259, 20)
        Me.favname10.TabIndex = 19
        '
        'favname9
        '
        Me.favname9.Location = New System.Drawing.Point(12, 263)
        Me.favname9.Name = "favname9"
        Me.favname9.Size = New System.Drawing.Size(259, 20)
        Me.favname9.TabIndex = 17
        '
        'favname8
        '
        Me.favname8.Location = New System.Drawing.Point(12, 237)
        Me.favname8.Name = "favname8"
        Me.favname8.Size = New System.Drawing.Size(259, 20)
        Me.favname8.TabIndex = 15
        '
        'favname7
        '
        Me.favname7.Location = New System.Drawing.Point(12, 211)
        Me.favname7.Name = "favname7"
        Me.favname7.Size = New System.Drawing.Size(259, 20)
        Me.favname7.TabIndex = 13
        '
        'favname6
        '
        Me.favname6.Location = New System.Drawing.Point(12, 185)
        Me.favname6.Name = "favname6"
        Me.favname6.Size = New System.Drawing.Size(259, 20)
        Me.favname6.TabIndex = 11
        '
        'favname5
        '
        Me.favname5.Location = New System.Drawing.Point(12, 159)
        Me.favname5.Name = "favname5"
        Me.favname5.Size = New System.Drawing.Size(259, 20)
        Me.favname5.TabIndex = 9
        '
        'favname4
        '
        Me.favname4.Location = New System.Drawing.Point(12, 133)
        Me.favname4.Name = "favname4"
        Me.favname4.Size = New System.Drawing.Size(259, 20)
        Me.favname4.TabIndex = 7
        '
        'favname3
        '
        Me.favname3.Location = New System.Drawing.Point(12, 107)
        Me.favname3.Name = "favname3"
        Me.favname3.Size = New System.Drawing.Size(259, 20)
        Me.favname3.TabIndex = 5
        '
        'favname2
        '
        Me.favname2.Location = New System.Drawing.Point(12, 81)
        Me.favname2.Name = "favname2"
        Me.favname2.Size = New System.Drawing.Size(259, 20)
        Me.favname2.TabIndex = 3
        '
        'favname1
        '
        Me.favname1.Location = New System.Drawing.Point(12, 55)
        Me.favname1.Name = "favname1"
        Me.favname1.Size = New System.Drawing.Size(259, 20)
        Me.favname1.TabIndex = 1
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(3, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(86, 24)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Favorites"
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.Button23)
        Me.TabPage8.Controls.Add(Me.Label21)
        Me.TabPage8.Controls.Add(Me.Label20)
        Me.TabPage8.Controls.Add(Me.Label19)
        Me.TabPage8.Controls.Add(Me.TextBox16)
        Me.TabPage8.Controls.Add(Me.TextBox15)
        Me.TabPage8.Controls.Add(Me.TextBox14)
        Me.TabPage8.Controls.Add(Me.Button22)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(800, 634)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "Password Administration"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'Button23
        '
        Me.Button23.Location = New System.Drawing.Point(260, 295)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(122, 29)
        Me.Button23.TabIndex = 7
        Me.Button23.Text = "Save Changes"
        Me.Button23.UseVisualStyleBackColor = True
        Me.Button23.Visible = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(247, 239)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(136, 13)
        Me.Label21.TabIndex = 6
        Me.Label21.Text = "Enter New Password Again"
        Me.Label21.Visible = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(247, 184)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(106, 13)
        Me.Label20.TabIndex = 5
        Me.Label20.Text = "Enter New Password"
        Me.Label20.Visible = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(247, 116)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(118, 13)
        Me.Label19.TabIndex = 4
        Me.Label19.Text = "Enter Current Password"
        Me.Label19.Visible = False
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(248, 255)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBox16.Size = New System.Drawing.Size(237, 20)
        Me.TextBox16.TabIndex = 3
        Me.TextBox16.Visible = False
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(248, 200)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBox15.Size = New System.Drawing.Size(237, 20)
        Me.TextBox15.TabIndex = 2
        Me.TextBox15.Visible = False
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(248, 132)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBox14.Size = New System.Drawing.Size(237, 20)
        Me.TextBox14.TabIndex = 1
        Me.TextBox14.Visible = False
        '
        'Button22
        '
        Me.Button22.Location = New System.Drawing.Point(17, 34)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(153, 37)
        Me.Button22.TabIndex = 0
        Me.Button22.Text = "Change Password"
        Me.Button22.UseVisualStyleBackColor = True
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.Label34)
        Me.TabPage9.Controls.Add(Me.Button35)
        Me.TabPage9.Controls.Add(Me.Label33)
        Me.TabPage9.Controls.Add(Me.Button34)
        Me.TabPage9.Controls.Add(Me.Label32)
        Me.TabPage9.Controls.Add(Me.Button33)
        Me.TabPage9.Controls.Add(Me.Button32)
        Me.TabPage9.Controls.Add(Me.Button31)
        Me.TabPage9.Controls.Add(Me.Label30)
        Me.TabPage9.Controls.Add(Me.Label31)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(800, 634)
        Me.TabPage9.TabIndex = 8
        Me.TabPage9.Text = "BROWZoff Administration"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(222, 469)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(419, 16)
        Me.Label34.TabIndex = 11
        Me.Label34.Text = "BROWZoff technology prevents other browsers from activating without"
        '
        'Button35
        '
        Me.Button35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button35.Location = New System.Drawing.Point(12, 457)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(195, 78)
        Me.Button35.TabIndex = 10
        Me.Button35.Text = "Disable BROWZoff Technology on Computer Start Up"
        Me.Button35.UseVisualStyleBackColor = True
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(222, 338)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(419, 16)
        Me.Label33.TabIndex = 9
        Me.Label33.Text = "BROWZoff technology prevents other browsers from activating without"
        '
        'Button34
        '
        Me.Button34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button34.Location = New System.Drawing.Point(12, 334)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(195, 78)
        Me.Button34.TabIndex = 8
        Me.Button34.Text = "Enable BROWZoff Technology on Computer Start Up"
        Me.Button34.UseVisualStyleBackColor = True
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(8, 290)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(492, 24)
        Me.Label32.TabIndex = 7
        Me.Label32.Text = "BROWZoff Administration Panel - System Start Up Options"
        '
        'Button33
        '
        Me.Button33.Location = New System.Drawing.Point(-7, 279)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(829, 8)
        Me.Button33.TabIndex = 6
        Me.Button33.Text = "Button33"
        Me.Button33.UseVisualStyleBackColor = True
        '
        'Button32
        '
        Me.Button32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button32.Location = New System.Drawing.Point(12, 206)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(336, 49)
        Me.Button32.TabIndex = 5
        Me.Button32.Text = "Enable BROWZoff Technology"
        Me.Button32.UseVisualStyleBackColor = True
        '
        'Button31
        '
        Me.Button31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button31.Location = New System.Drawing.Point(12, 126)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(336, 49)
        Me.Button31.TabIndex = 4
        Me.Button31.Text = "Disable BROWZoff Technology"
        Me.Button31.UseVisualStyleBackColor = True
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(9, 46)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(419, 16)
        Me.Label30.TabIndex = 3
        Me.Label30.Text = "BROWZoff technology prevents other browsers from activating without"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(8, 10)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(275, 24)
        Me.Label31.TabIndex = 2
        Me.Label31.Text = "BROWZoff Administration Panel"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.HelpToolStripMenuItem, Me.SpecialConsiderationsToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(808, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(103, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SYFMainMenuHelpToolStripMenuItem, Me.SYFToolStripMenuItem, Me.SYFURLToolStripMenuItem, Me.SYFExtensionFiltersHelpToolStripMenuItem, Me.SYFTimerHelpToolStripMenuItem, Me.SYFFavoritesHelpToolStripMenuItem, Me.SYFURLViewerHelpToolStripMenuItem, Me.SYFPasswordAdToolStripMenuItem, Me.ToolStripMenuItem1, Me.ToolStripSeparator1, Me.VisitSYFOnTheInternetToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'SYFMainMenuHelpToolStripMenuItem
        '
        Me.SYFMainMenuHelpToolStripMenuItem.Name = "SYFMainMenuHelpToolStripMenuItem"
        Me.SYFMainMenuHelpToolStripMenuItem.Size = New System.Drawing.Size(247, 22)
        Me.SYFMainMenuHelpToolStripMenuItem.Text = "SYF Main Menu Help"
        '
        'SYFToolStripMenuItem
        '
        Me.SYFToolStripMenuItem.Name = "SYFToolStripMenuItem"
        Me.SYFToolStripMenuItem.Size = New System.Drawing.Size(247, 22)
        Me.SYFToolStripMenuItem.Text = "SYF Word Filters Help"
        '
        'SYFURLToolStripMenuItem
        '
        Me.SYFURLToolStripMenuItem.Name = "SYFURLToolStripMenuItem"
        Me.SYFURLToolStripMenuItem.Size = New System.Drawing.Size(247, 22)
        Me.SYFURLToolStripMenuItem.Text = "SYF URL Filters Help "
        '
        'SYFExtensionFiltersHelpToolStripMenuItem
        '
        Me.SYFExtensionFiltersHelpToolStripMenuItem.Name = "SYFExtensionFiltersHelpToolStripMenuItem"
        Me.SYFExtensionFiltersHelpToolStripMenuItem.Size = New System.Drawing.Size(247, 22)
        Me.SYFExtensionFiltersHelpToolStripMenuItem.Text = "SYF Extension Filters Help"
        '
        'SYFTimerHelpToolStripMenuItem
        '
        Me.SYFTimerHelpToolStripMenuItem.Name = "SYFTimerHelpToolStripMenuItem"
        Me.SYFTimerHelpToolStripMenuItem.Size = New System.Drawing.Size(247, 22)
        Me.SYFTimerHelpToolStripMenuItem.Text = "SYF Timer Help"
        '
        'SYFFavoritesHelpToolStripMenuItem
        '
        Me.SYFFavoritesHelpToolStripMenuItem.Name = "SYFFavoritesHelpToolStripMenuItem"
        Me.SYFFavoritesHelpToolStripMenuItem.Size = New System.Drawing.Size(247, 22)
        Me.SYFFavoritesHelpToolStripMenuItem.Text = "SYF Favorites Help"
        '
        'SYFURLViewerHelpToolStripMenuItem
        '
        Me.SYFURLViewerHelpToolStripMenuItem.Name = "SYFURLViewerHelpToolStripMenuItem"
        Me.SYFURLViewerHelpToolStripMenuItem.Size = New System.Drawing.Size(247, 22)
        Me.SYFURLViewerHelpToolStripMenuItem.Text = "SYF URL Viewer Help"
        '
        'SYFPasswordAdToolStripMenuItem
        '
        Me.SYFPasswordAdToolStripMenuItem.Name = "SYFPasswordAdToolStripMenuItem"
        Me.SYFPasswordAdToolStripMenuItem.Size = New System.Drawing.Size(247, 22)
        Me.SYFPasswordAdToolStripMenuItem.Text = "SYF Password Administration Help"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(247, 22)
        Me.ToolStripMenuItem1.Text = "SYF BROWZoff Technology Help"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(244, 6)
        '
        'VisitSYFOnTheInternetToolStripMenuItem
        '
        Me.VisitSYFOnTheInternetToolStripMenuItem.Name = "VisitSYFOnTheInternetToolStripMenuItem"
        Me.VisitSYFOnTheInternetToolStripMenuItem.Size = New System.Drawing.Size(247, 22)
        Me.VisitSYFOnTheInternetToolStripMenuItem.Text = "Visit SYF on the internet"
        Me.VisitSYFOnTheInternetToolStripMenuItem.Visible = False
        '
        'OpenURLfiledialog
        '
        Me.OpenURLfiledialog.Filter = "URL files (*.ulf)|*.ulf|All files (*.*)|*.*"
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'Button40
        '
        Me.Button40.Location = New System.Drawing.Point(170, 103)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(157, 43)
        Me.Button40.TabIndex = 12
        Me.Button40.Text = "Relaxed Control"
        Me.Button40.UseVisualStyleBackColor = True
        '
        'Button41
        '
        Me.Button41.Location = New System.Drawing.Point(7, 103)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(157, 43)
        Me.Button41.TabIndex = 11
        Me.Button41.Text = "Relaxed Control"
        Me.Button41.UseVisualStyleBackColor = True
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(4, 73)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(346, 16)
        Me.Label38.TabIndex = 10
        Me.Label38.Text = "Click on one of these buttons to import a EZ-Setup setting."
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(3, 49)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(161, 24)
        Me.Label39.TabIndex = 9
        Me.Label39.Text = "EZ-Setup Settings"
        '
        'Button42
        '
        Me.Button42.Location = New System.Drawing.Point(-14, 36)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(829, 8)
        Me.Button42.TabIndex = 8
        Me.Button42.Text = "Button37"
        Me.Button42.UseVisualStyleBackColor = True
        '
        'Button43
        '
        Me.Button43.Location = New System.Drawing.Point(-14, 290)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(829, 8)
        Me.Button43.TabIndex = 7
        Me.Button43.Text = "Button36"
        Me.Button43.UseVisualStyleBackColor = True
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(3, 3)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(113, 24)
        Me.Label40.TabIndex = 2
        Me.Label40.Text = "Quick Setup"
        '
        'SpecialConsiderationsToolStripMenuItem
        '
        Me.SpecialConsiderationsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SpecialConsiderationsManualToolStripMenuItem})
        Me.SpecialConsiderationsToolStripMenuItem.Name = "SpecialConsiderationsToolStripMenuItem"
        Me.SpecialConsiderationsToolStripMenuItem.Size = New System.Drawing.Size(126, 20)
        Me.SpecialConsiderationsToolStripMenuItem.Text = "Special Considerations"
        '
        'SpecialConsiderationsManualToolStripMenuItem
        '
        Me.SpecialConsiderationsManualToolStripMenuItem.Name = "SpecialConsiderationsManualToolStripMenuItem"
        Me.SpecialConsiderationsManualToolStripMenuItem.Size = New System.Drawing.Size(229, 22)
        Me.SpecialConsiderationsManualToolStripMenuItem.Text = "Special Considerations Manual"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(808, 681)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.Text = "SYF Administration"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage10.ResumeLayout(False)
        Me.TabPage10.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
