Namespace LantaTo_Patch_Selector
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.FlatButton24 = New LantaTo_Patch_Selector.FlatButton()
        Me.FlatComboBox4 = New LantaTo_Patch_Selector.FlatComboBox()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.TabPage11 = New System.Windows.Forms.TabPage()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.FlatButton25 = New LantaTo_Patch_Selector.FlatButton()
        Me.FlatComboBox5 = New LantaTo_Patch_Selector.FlatComboBox()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.TabPage12 = New System.Windows.Forms.TabPage()
        Me.FormSkin1 = New LantaTo_Patch_Selector.FormSkin()
        Me.FlatButton1 = New LantaTo_Patch_Selector.FlatButton()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.FlatMini1 = New LantaTo_Patch_Selector.FlatMini()
        Me.FlatMax1 = New LantaTo_Patch_Selector.FlatMax()
        Me.FlatClose1 = New LantaTo_Patch_Selector.FlatClose()
        Me.FlatStatusBar1 = New LantaTo_Patch_Selector.FlatStatusBar()
        Me.FlatTabControl1 = New LantaTo_Patch_Selector.FlatTabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.FlatLabel3 = New LantaTo_Patch_Selector.FlatLabel()
        Me.FlatLabel4 = New LantaTo_Patch_Selector.FlatLabel()
        Me.FlatLabel5 = New LantaTo_Patch_Selector.FlatLabel()
        Me.FlatLabel6 = New LantaTo_Patch_Selector.FlatLabel()
        Me.FlatButton2 = New LantaTo_Patch_Selector.FlatButton()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.FlatButton16 = New LantaTo_Patch_Selector.FlatButton()
        Me.FlatComboBox2 = New LantaTo_Patch_Selector.FlatComboBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.FlatTabControl2 = New LantaTo_Patch_Selector.FlatTabControl()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.FlatButton21 = New LantaTo_Patch_Selector.FlatButton()
        Me.RadioButton1 = New LantaTo_Patch_Selector.RadioButton()
        Me.RadioButton2 = New LantaTo_Patch_Selector.RadioButton()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.FlatButton4 = New LantaTo_Patch_Selector.FlatButton()
        Me.FlatButton5 = New LantaTo_Patch_Selector.FlatButton()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.FlatButton40 = New LantaTo_Patch_Selector.FlatButton()
        Me.FlatButton41 = New LantaTo_Patch_Selector.FlatButton()
        Me.FlatButton42 = New LantaTo_Patch_Selector.FlatButton()
        Me.FlatButton22 = New LantaTo_Patch_Selector.FlatButton()
        Me.FlatButton36 = New LantaTo_Patch_Selector.FlatButton()
        Me.FlatButton39 = New LantaTo_Patch_Selector.FlatButton()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.FlatButton3 = New LantaTo_Patch_Selector.FlatButton()
        Me.FlatComboBox1 = New LantaTo_Patch_Selector.FlatComboBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.FlatButton17 = New LantaTo_Patch_Selector.FlatButton()
        Me.FlatComboBox3 = New LantaTo_Patch_Selector.FlatComboBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.FlatButton12 = New LantaTo_Patch_Selector.FlatButton()
        Me.FlatButton11 = New LantaTo_Patch_Selector.FlatButton()
        Me.FlatButton10 = New LantaTo_Patch_Selector.FlatButton()
        Me.FlatButton9 = New LantaTo_Patch_Selector.FlatButton()
        Me.FlatButton8 = New LantaTo_Patch_Selector.FlatButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.FlatButton35 = New LantaTo_Patch_Selector.FlatButton()
        Me.FlatButton31 = New LantaTo_Patch_Selector.FlatButton()
        Me.FlatButton34 = New LantaTo_Patch_Selector.FlatButton()
        Me.FlatButton29 = New LantaTo_Patch_Selector.FlatButton()
        Me.FlatButton37 = New LantaTo_Patch_Selector.FlatButton()
        Me.FlatButton38 = New LantaTo_Patch_Selector.FlatButton()
        Me.FlatButton33 = New LantaTo_Patch_Selector.FlatButton()
        Me.FlatButton32 = New LantaTo_Patch_Selector.FlatButton()
        Me.FlatButton30 = New LantaTo_Patch_Selector.FlatButton()
        Me.FlatButton27 = New LantaTo_Patch_Selector.FlatButton()
        Me.FlatButton28 = New LantaTo_Patch_Selector.FlatButton()
        Me.FlatButton19 = New LantaTo_Patch_Selector.FlatButton()
        Me.FlatButton26 = New LantaTo_Patch_Selector.FlatButton()
        Me.FlatButton14 = New LantaTo_Patch_Selector.FlatButton()
        Me.FlatButton13 = New LantaTo_Patch_Selector.FlatButton()
        Me.FlatButton23 = New LantaTo_Patch_Selector.FlatButton()
        Me.FlatButton18 = New LantaTo_Patch_Selector.FlatButton()
        Me.FlatButton15 = New LantaTo_Patch_Selector.FlatButton()
        Me.FlatButton7 = New LantaTo_Patch_Selector.FlatButton()
        Me.FlatButton6 = New LantaTo_Patch_Selector.FlatButton()
        Me.TabPage10.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage11.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FormSkin1.SuspendLayout()
        Me.FlatTabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        Me.FlatTabControl2.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage9.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        'ImageList1
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "home.png")
        Me.ImageList1.Images.SetKeyName(1, "ref.png")
        Me.ImageList1.Images.SetKeyName(2, "setting.png")
        Me.ImageList1.Images.SetKeyName(3, "sweetfx.png")
        Me.ImageList1.Images.SetKeyName(4, "scoreboard.png")
        Me.ImageList1.Images.SetKeyName(5, "Export.png")
        Me.ImageList1.Images.SetKeyName(6, "turfs.png")
        Me.ImageList1.Images.SetKeyName(7, "trophy.png")
        Me.ImageList1.Images.SetKeyName(8, "window-layout-icon.png")
        Me.ImageList1.Images.SetKeyName(9, "Firefox_Addons.png")
        Me.ImageList1.Images.SetKeyName(10, "wallpapers copy.png")
        Me.ImageList1.Images.SetKeyName(11, "device-camera-icon.png")
        Me.ImageList1.Images.SetKeyName(12, "mode.png")
        Me.ImageList1.Images.SetKeyName(13, "5856a6964f6ae202fedf2768.png")
        Me.ImageList1.Images.SetKeyName(14, "suit-512.png")
        'TabPage10
        Me.TabPage10.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.TabPage10.BackgroundImage = My.Resources.Resources.selector2
        Me.TabPage10.Controls.Add(Me.GroupBox11)
        Me.TabPage10.ImageIndex = 4
        Me.TabPage10.Location = New System.Drawing.Point(4, 44)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(860, 252)
        Me.TabPage10.TabIndex = 4
        Me.TabPage10.Text = "  Scoreboards"
        'GroupBox11
        Me.GroupBox11.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox11.Controls.Add(Me.GroupBox12)
        Me.GroupBox11.Controls.Add(Me.PictureBox14)
        Me.GroupBox11.Location = New System.Drawing.Point(-4, 0)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(868, 295)
        Me.GroupBox11.TabIndex = 1
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Scoreboards"
        'GroupBox12
        Me.GroupBox12.Controls.Add(Me.FlatButton24)
        Me.GroupBox12.Controls.Add(Me.FlatComboBox4)
        Me.GroupBox12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.GroupBox12.Location = New System.Drawing.Point(10, 20)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(198, 269)
        Me.GroupBox12.TabIndex = 9
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Select Scoreboard"
        'FlatButton24
        Me.FlatButton24.BackColor = System.Drawing.Color.Transparent
        Me.FlatButton24.BackgroundImage = My.Resources.Resources.apply
        Me.FlatButton24.BaseColor = System.Drawing.Color.Transparent
        Me.FlatButton24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FlatButton24.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.FlatButton24.ForeColor = System.Drawing.Color.Transparent
        Me.FlatButton24.Location = New System.Drawing.Point(6, 207)
        Me.FlatButton24.Name = "FlatButton24"
        Me.FlatButton24.Rounded = False
        Me.FlatButton24.Size = New System.Drawing.Size(186, 54)
        Me.FlatButton24.TabIndex = 1
        Me.FlatButton24.TextColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        'FlatComboBox4
        Me.FlatComboBox4.BackColor = System.Drawing.Color.Black
        Me.FlatComboBox4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FlatComboBox4.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.FlatComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FlatComboBox4.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.FlatComboBox4.ForeColor = System.Drawing.Color.Black
        Me.FlatComboBox4.FormattingEnabled = True
        Me.FlatComboBox4.HoverColor = System.Drawing.Color.FromArgb(CType(CType(13, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.FlatComboBox4.ItemHeight = 18
        Me.FlatComboBox4.Items.AddRange(New Object() {"Premier League", "Liga BBVA", "Default"})
        Me.FlatComboBox4.Location = New System.Drawing.Point(6, 22)
        Me.FlatComboBox4.Name = "FlatComboBox4"
        Me.FlatComboBox4.Size = New System.Drawing.Size(186, 24)
        Me.FlatComboBox4.TabIndex = 0
        'PictureBox14
        Me.PictureBox14.Location = New System.Drawing.Point(214, 5)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(646, 290)
        Me.PictureBox14.TabIndex = 8
        Me.PictureBox14.TabStop = False
        'TabPage11
        Me.TabPage11.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.TabPage11.BackgroundImage = My.Resources.Resources.selector2
        Me.TabPage11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TabPage11.Controls.Add(Me.GroupBox13)
        Me.TabPage11.ImageIndex = 1
        Me.TabPage11.Location = New System.Drawing.Point(4, 44)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Size = New System.Drawing.Size(860, 252)
        Me.TabPage11.TabIndex = 5
        Me.TabPage11.Text = "   Referee Kit"
        'GroupBox13
        Me.GroupBox13.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox13.Controls.Add(Me.GroupBox14)
        Me.GroupBox13.Controls.Add(Me.PictureBox15)
        Me.GroupBox13.Location = New System.Drawing.Point(-4, 0)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(868, 295)
        Me.GroupBox13.TabIndex = 2
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Referee Kit"
        'GroupBox14
        Me.GroupBox14.Controls.Add(Me.FlatButton25)
        Me.GroupBox14.Controls.Add(Me.FlatComboBox5)
        Me.GroupBox14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.GroupBox14.Location = New System.Drawing.Point(10, 20)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(198, 269)
        Me.GroupBox14.TabIndex = 9
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Select Kit"
        'FlatButton25
        Me.FlatButton25.BackColor = System.Drawing.Color.Transparent
        Me.FlatButton25.BackgroundImage = My.Resources.Resources.apply
        Me.FlatButton25.BaseColor = System.Drawing.Color.Transparent
        Me.FlatButton25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FlatButton25.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.FlatButton25.ForeColor = System.Drawing.Color.Transparent
        Me.FlatButton25.Location = New System.Drawing.Point(2, 170)
        Me.FlatButton25.Name = "FlatButton25"
        Me.FlatButton25.Rounded = False
        Me.FlatButton25.Size = New System.Drawing.Size(186, 54)
        Me.FlatButton25.TabIndex = 1
        Me.FlatButton25.TextColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        'FlatComboBox5
        Me.FlatComboBox5.BackColor = System.Drawing.Color.Black
        Me.FlatComboBox5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FlatComboBox5.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.FlatComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FlatComboBox5.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.FlatComboBox5.ForeColor = System.Drawing.Color.Black
        Me.FlatComboBox5.FormattingEnabled = True
        Me.FlatComboBox5.HoverColor = System.Drawing.Color.FromArgb(CType(CType(13, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.FlatComboBox5.ItemHeight = 18
        Me.FlatComboBox5.Items.AddRange(New Object() {"Nike Premier League", "Adidas La Liga", "Adidas Bundesliga", "Diadora Calcio", "Nike Ligue 1", "Adidas Liga NOS", "Nike Eredivisie", "Adidas Generics", "Nike Generics"})
        Me.FlatComboBox5.Location = New System.Drawing.Point(6, 22)
        Me.FlatComboBox5.Name = "FlatComboBox5"
        Me.FlatComboBox5.Size = New System.Drawing.Size(186, 24)
        Me.FlatComboBox5.TabIndex = 0
        'PictureBox15
        Me.PictureBox15.Location = New System.Drawing.Point(214, 13)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(646, 233)
        Me.PictureBox15.TabIndex = 8
        Me.PictureBox15.TabStop = False
        'TabPage12
        Me.TabPage12.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.TabPage12.BackgroundImage = My.Resources.Resources.selector2
        Me.TabPage12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TabPage12.ImageIndex = 7
        Me.TabPage12.Location = New System.Drawing.Point(4, 44)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Size = New System.Drawing.Size(860, 252)
        Me.TabPage12.TabIndex = 6
        Me.TabPage12.Text = "Trophies"
        'FormSkin1
        Me.FormSkin1.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.FormSkin1.BackColor = System.Drawing.Color.White
        Me.FormSkin1.BaseColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.FormSkin1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(53, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.FormSkin1.Controls.Add(Me.FlatButton1)
        Me.FormSkin1.Controls.Add(Me.LinkLabel2)
        Me.FormSkin1.Controls.Add(Me.LinkLabel1)
        Me.FormSkin1.Controls.Add(Me.FlatMini1)
        Me.FormSkin1.Controls.Add(Me.FlatMax1)
        Me.FormSkin1.Controls.Add(Me.FlatClose1)
        Me.FormSkin1.Controls.Add(Me.FlatStatusBar1)
        Me.FormSkin1.Controls.Add(Me.FlatTabControl1)
        Me.FormSkin1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FormSkin1.FlatColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.FormSkin1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormSkin1.HeaderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.FormSkin1.HeaderMaximize = False
        Me.FormSkin1.Location = New System.Drawing.Point(0, 0)
        Me.FormSkin1.Name = "FormSkin1"
        Me.FormSkin1.Size = New System.Drawing.Size(868, 412)
        Me.FormSkin1.TabIndex = 0
        Me.FormSkin1.Text = "LantaTo Patch 2017"
        'FlatButton1
        Me.FlatButton1.BackColor = System.Drawing.Color.Transparent
        Me.FlatButton1.BackgroundImage = My.Resources.Resources.TITLE
        Me.FlatButton1.BaseColor = System.Drawing.Color.Transparent
        Me.FlatButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FlatButton1.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.FlatButton1.Location = New System.Drawing.Point(26, 8)
        Me.FlatButton1.Name = "FlatButton1"
        Me.FlatButton1.Rounded = False
        Me.FlatButton1.Size = New System.Drawing.Size(510, 30)
        Me.FlatButton1.TabIndex = 12
        Me.FlatButton1.TextColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        'LinkLabel2
        Me.LinkLabel2.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(2, Byte), Integer), CType(CType(28, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(13, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.LinkLabel2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkLabel2.Font = New System.Drawing.Font("Segoe UI Semilight", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel2.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel2.LinkColor = System.Drawing.Color.White
        Me.LinkLabel2.Location = New System.Drawing.Point(737, 390)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(125, 17)
        Me.LinkLabel2.TabIndex = 11
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "modteam.example"
        Me.LinkLabel2.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(209, Byte), Integer))
        'LinkLabel1
        Me.LinkLabel1.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(2, Byte), Integer), CType(CType(28, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(13, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.LinkLabel1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkLabel1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel1.LinkColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.LinkLabel1.Location = New System.Drawing.Point(105, 390)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(249, 17)
        Me.LinkLabel1.TabIndex = 10
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "CALROLIA 2017 Professionals Patch 2020 V6.2"
        Me.LinkLabel1.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(209, Byte), Integer))
        'FlatMini1
        Me.FlatMini1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FlatMini1.BackColor = System.Drawing.Color.White
        Me.FlatMini1.BaseColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.FlatMini1.Font = New System.Drawing.Font("Marlett", 12.0!)
        Me.FlatMini1.Location = New System.Drawing.Point(769, 19)
        Me.FlatMini1.Name = "FlatMini1"
        Me.FlatMini1.Size = New System.Drawing.Size(18, 18)
        Me.FlatMini1.TabIndex = 4
        Me.FlatMini1.Text = "FlatMini1"
        Me.FlatMini1.TextColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        'FlatMax1
        Me.FlatMax1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FlatMax1.BackColor = System.Drawing.Color.White
        Me.FlatMax1.BaseColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.FlatMax1.Font = New System.Drawing.Font("Marlett", 12.0!)
        Me.FlatMax1.Location = New System.Drawing.Point(793, 19)
        Me.FlatMax1.Name = "FlatMax1"
        Me.FlatMax1.Size = New System.Drawing.Size(18, 18)
        Me.FlatMax1.TabIndex = 3
        Me.FlatMax1.Text = "FlatMax1"
        Me.FlatMax1.TextColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        'FlatClose1
        Me.FlatClose1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FlatClose1.BackColor = System.Drawing.Color.White
        Me.FlatClose1.BaseColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.FlatClose1.Font = New System.Drawing.Font("Marlett", 10.0!)
        Me.FlatClose1.Location = New System.Drawing.Point(817, 19)
        Me.FlatClose1.Name = "FlatClose1"
        Me.FlatClose1.Size = New System.Drawing.Size(18, 18)
        Me.FlatClose1.TabIndex = 2
        Me.FlatClose1.Text = "FlatClose1"
        Me.FlatClose1.TextColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        'FlatStatusBar1
        Me.FlatStatusBar1.BaseColor = System.Drawing.Color.FromArgb(CType(CType(13, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.FlatStatusBar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.FlatStatusBar1.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.FlatStatusBar1.ForeColor = System.Drawing.Color.White
        Me.FlatStatusBar1.Location = New System.Drawing.Point(0, 389)
        Me.FlatStatusBar1.Name = "FlatStatusBar1"
        Me.FlatStatusBar1.RectColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.FlatStatusBar1.ShowTimeDate = False
        Me.FlatStatusBar1.Size = New System.Drawing.Size(868, 23)
        Me.FlatStatusBar1.TabIndex = 1
        Me.FlatStatusBar1.Text = "Copyright © 2020."
        Me.FlatStatusBar1.TextColor = System.Drawing.Color.White
        'FlatTabControl1
        Me.FlatTabControl1.ActiveColor = System.Drawing.Color.FromArgb(CType(CType(13, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.FlatTabControl1.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.FlatTabControl1.BaseColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.FlatTabControl1.Controls.Add(Me.TabPage1)
        Me.FlatTabControl1.Controls.Add(Me.TabPage4)
        Me.FlatTabControl1.Controls.Add(Me.TabPage7)
        Me.FlatTabControl1.Controls.Add(Me.TabPage6)
        Me.FlatTabControl1.Controls.Add(Me.TabPage9)
        Me.FlatTabControl1.Controls.Add(Me.TabPage3)
        Me.FlatTabControl1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FlatTabControl1.ImageList = Me.ImageList1
        Me.FlatTabControl1.ItemSize = New System.Drawing.Size(111, 40)
        Me.FlatTabControl1.Location = New System.Drawing.Point(0, 44)
        Me.FlatTabControl1.Margin = New System.Windows.Forms.Padding(1)
        Me.FlatTabControl1.Name = "FlatTabControl1"
        Me.FlatTabControl1.SelectedIndex = 0
        Me.FlatTabControl1.Size = New System.Drawing.Size(868, 345)
        Me.FlatTabControl1.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.FlatTabControl1.TabIndex = 0
        'TabPage1
        Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.TabPage1.BackgroundImage = My.Resources.Resources.selector2
        Me.TabPage1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TabPage1.Controls.Add(Me.PictureBox9)
        Me.TabPage1.Controls.Add(Me.PictureBox8)
        Me.TabPage1.Controls.Add(Me.PictureBox5)
        Me.TabPage1.Controls.Add(Me.FlatLabel3)
        Me.TabPage1.Controls.Add(Me.FlatLabel4)
        Me.TabPage1.Controls.Add(Me.FlatLabel5)
        Me.TabPage1.Controls.Add(Me.FlatLabel6)
        Me.TabPage1.Controls.Add(Me.FlatButton2)
        Me.TabPage1.Controls.Add(Me.PictureBox1)
        Me.TabPage1.ImageIndex = 0
        Me.TabPage1.Location = New System.Drawing.Point(4, 44)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(860, 297)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Main"
        'PictureBox9
        Me.PictureBox9.Image = My.Resources.Resources.UpToDate
        Me.PictureBox9.Location = New System.Drawing.Point(530, 169)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(280, 110)
        Me.PictureBox9.TabIndex = 16
        Me.PictureBox9.TabStop = False
        Me.PictureBox9.Visible = False
        'PictureBox8
        Me.PictureBox8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox8.Image = My.Resources.Resources.OutOfDate
        Me.PictureBox8.Location = New System.Drawing.Point(530, 168)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(280, 110)
        Me.PictureBox8.TabIndex = 15
        Me.PictureBox8.TabStop = False
        Me.PictureBox8.Visible = False
        'PictureBox5
        Me.PictureBox5.Image = My.Resources.Resources.internet
        Me.PictureBox5.Location = New System.Drawing.Point(531, 169)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(280, 110)
        Me.PictureBox5.TabIndex = 14
        Me.PictureBox5.TabStop = False
        Me.PictureBox5.Visible = False
        'FlatLabel3
        Me.FlatLabel3.AutoSize = True
        Me.FlatLabel3.BackColor = System.Drawing.Color.Black
        Me.FlatLabel3.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.FlatLabel3.ForeColor = System.Drawing.Color.White
        Me.FlatLabel3.Location = New System.Drawing.Point(601, 20)
        Me.FlatLabel3.Name = "FlatLabel3"
        Me.FlatLabel3.Size = New System.Drawing.Size(93, 13)
        Me.FlatLabel3.TabIndex = 13
        Me.FlatLabel3.Text = "Current Version :"
        'FlatLabel4
        Me.FlatLabel4.AutoSize = True
        Me.FlatLabel4.BackColor = System.Drawing.Color.Black
        Me.FlatLabel4.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.FlatLabel4.ForeColor = System.Drawing.Color.White
        Me.FlatLabel4.Location = New System.Drawing.Point(603, 34)
        Me.FlatLabel4.Name = "FlatLabel4"
        Me.FlatLabel4.Size = New System.Drawing.Size(84, 13)
        Me.FlatLabel4.TabIndex = 12
        Me.FlatLabel4.Text = "Latest Version :"
        'FlatLabel5
        Me.FlatLabel5.AutoSize = True
        Me.FlatLabel5.BackColor = System.Drawing.Color.Black
        Me.FlatLabel5.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.FlatLabel5.ForeColor = System.Drawing.Color.White
        Me.FlatLabel5.Location = New System.Drawing.Point(694, 21)
        Me.FlatLabel5.Name = "FlatLabel5"
        Me.FlatLabel5.Size = New System.Drawing.Size(59, 13)
        Me.FlatLabel5.TabIndex = 10
        Me.FlatLabel5.Text = "FlatLabel5"
        'FlatLabel6
        Me.FlatLabel6.AutoSize = True
        Me.FlatLabel6.BackColor = System.Drawing.Color.Black
        Me.FlatLabel6.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.FlatLabel6.ForeColor = System.Drawing.Color.White
        Me.FlatLabel6.Location = New System.Drawing.Point(694, 34)
        Me.FlatLabel6.Name = "FlatLabel6"
        Me.FlatLabel6.Size = New System.Drawing.Size(59, 13)
        Me.FlatLabel6.TabIndex = 11
        Me.FlatLabel6.Text = "FlatLabel6"
        'FlatButton2
        Me.FlatButton2.BackColor = System.Drawing.Color.Transparent
        Me.FlatButton2.BackgroundImage = My.Resources.Resources.play
        Me.FlatButton2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FlatButton2.BaseColor = System.Drawing.Color.Transparent
        Me.FlatButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FlatButton2.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.FlatButton2.Location = New System.Drawing.Point(530, 54)
        Me.FlatButton2.Name = "FlatButton2"
        Me.FlatButton2.Rounded = False
        Me.FlatButton2.Size = New System.Drawing.Size(280, 107)
        Me.FlatButton2.TabIndex = 1
        Me.FlatButton2.TextColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        'PictureBox1
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.selector_cover
        Me.PictureBox1.Location = New System.Drawing.Point(0, -2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(876, 297)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        'TabPage4
        Me.TabPage4.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.TabPage4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TabPage4.Controls.Add(Me.GroupBox3)
        Me.TabPage4.ImageIndex = 10
        Me.TabPage4.Location = New System.Drawing.Point(4, 44)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(860, 297)
        Me.TabPage4.TabIndex = 4
        Me.TabPage4.Text = "   StartScreen"
        'GroupBox3
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.GroupBox4)
        Me.GroupBox3.Controls.Add(Me.PictureBox3)
        Me.GroupBox3.Location = New System.Drawing.Point(-4, 0)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(868, 295)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Startscreens"
        'GroupBox4
        Me.GroupBox4.Controls.Add(Me.FlatButton16)
        Me.GroupBox4.Controls.Add(Me.FlatComboBox2)
        Me.GroupBox4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.GroupBox4.Location = New System.Drawing.Point(10, 20)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(198, 269)
        Me.GroupBox4.TabIndex = 9
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Select Startscreen"
        'FlatButton16
        Me.FlatButton16.BackColor = System.Drawing.Color.Transparent
        Me.FlatButton16.BackgroundImage = My.Resources.Resources.apply
        Me.FlatButton16.BaseColor = System.Drawing.Color.Transparent
        Me.FlatButton16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FlatButton16.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.FlatButton16.ForeColor = System.Drawing.Color.Transparent
        Me.FlatButton16.Location = New System.Drawing.Point(6, 207)
        Me.FlatButton16.Name = "FlatButton16"
        Me.FlatButton16.Rounded = False
        Me.FlatButton16.Size = New System.Drawing.Size(186, 54)
        Me.FlatButton16.TabIndex = 1
        Me.FlatButton16.TextColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        'FlatComboBox2
        Me.FlatComboBox2.BackColor = System.Drawing.Color.Black
        Me.FlatComboBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FlatComboBox2.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.FlatComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FlatComboBox2.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.FlatComboBox2.ForeColor = System.Drawing.Color.Black
        Me.FlatComboBox2.FormattingEnabled = True
        Me.FlatComboBox2.HoverColor = System.Drawing.Color.FromArgb(CType(CType(13, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.FlatComboBox2.ItemHeight = 18
        Me.FlatComboBox2.Items.AddRange(New Object() {"LantaTo", "Manchester United", "Real Madrid", "Ronaldinho", "SERIE A", "VanDijk", "BARCELONA", "Bayern München", "FIFA20", "Juventus", "Manchester City", "Custom"})
        Me.FlatComboBox2.Location = New System.Drawing.Point(6, 22)
        Me.FlatComboBox2.Name = "FlatComboBox2"
        Me.FlatComboBox2.Size = New System.Drawing.Size(186, 24)
        Me.FlatComboBox2.TabIndex = 0
        'PictureBox3
        Me.PictureBox3.Location = New System.Drawing.Point(214, 5)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(646, 290)
        Me.PictureBox3.TabIndex = 8
        Me.PictureBox3.TabStop = False
        'TabPage7
        Me.TabPage7.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.TabPage7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TabPage7.Controls.Add(Me.FlatTabControl2)
        Me.TabPage7.ImageIndex = 9
        Me.TabPage7.Location = New System.Drawing.Point(4, 44)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(860, 297)
        Me.TabPage7.TabIndex = 10
        Me.TabPage7.Text = "Addons"
        'FlatTabControl2
        Me.FlatTabControl2.ActiveColor = System.Drawing.Color.FromArgb(CType(CType(13, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.FlatTabControl2.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.FlatTabControl2.BaseColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.FlatTabControl2.Controls.Add(Me.TabPage5)
        Me.FlatTabControl2.Controls.Add(Me.TabPage2)
        Me.FlatTabControl2.Controls.Add(Me.TabPage8)
        Me.FlatTabControl2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FlatTabControl2.ImageList = Me.ImageList1
        Me.FlatTabControl2.ItemSize = New System.Drawing.Size(131, 40)
        Me.FlatTabControl2.Location = New System.Drawing.Point(-4, 0)
        Me.FlatTabControl2.Margin = New System.Windows.Forms.Padding(1)
        Me.FlatTabControl2.Name = "FlatTabControl2"
        Me.FlatTabControl2.SelectedIndex = 0
        Me.FlatTabControl2.Size = New System.Drawing.Size(868, 301)
        Me.FlatTabControl2.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.FlatTabControl2.TabIndex = 1
        'TabPage5
        Me.TabPage5.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.TabPage5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TabPage5.Controls.Add(Me.FlatButton21)
        Me.TabPage5.Controls.Add(Me.RadioButton1)
        Me.TabPage5.Controls.Add(Me.RadioButton2)
        Me.TabPage5.Controls.Add(Me.PictureBox6)
        Me.TabPage5.Controls.Add(Me.PictureBox7)
        Me.TabPage5.ImageIndex = 5
        Me.TabPage5.Location = New System.Drawing.Point(4, 44)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(860, 253)
        Me.TabPage5.TabIndex = 7
        Me.TabPage5.Text = "Players Body"
        'FlatButton21
        Me.FlatButton21.BackColor = System.Drawing.Color.Transparent
        Me.FlatButton21.BackgroundImage = My.Resources.Resources.apply2
        Me.FlatButton21.BaseColor = System.Drawing.Color.Transparent
        Me.FlatButton21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FlatButton21.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.FlatButton21.ForeColor = System.Drawing.Color.Transparent
        Me.FlatButton21.Location = New System.Drawing.Point(384, 224)
        Me.FlatButton21.Name = "FlatButton21"
        Me.FlatButton21.Rounded = False
        Me.FlatButton21.Size = New System.Drawing.Size(91, 23)
        Me.FlatButton21.TabIndex = 18
        Me.FlatButton21.TextColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        'RadioButton1
        Me.RadioButton1.BackColor = System.Drawing.Color.White
        Me.RadioButton1.Checked = False
        Me.RadioButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RadioButton1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.RadioButton1.Location = New System.Drawing.Point(588, 211)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Options = LantaTo_Patch_Selector.RadioButton._Options.Style1
        Me.RadioButton1.Size = New System.Drawing.Size(173, 22)
        Me.RadioButton1.TabIndex = 17
        Me.RadioButton1.Text = "NextGen Type"
        'RadioButton2
        Me.RadioButton2.BackColor = System.Drawing.Color.White
        Me.RadioButton2.Checked = True
        Me.RadioButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RadioButton2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.RadioButton2.Location = New System.Drawing.Point(178, 211)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Options = LantaTo_Patch_Selector.RadioButton._Options.Style1
        Me.RadioButton2.Size = New System.Drawing.Size(136, 22)
        Me.RadioButton2.TabIndex = 16
        Me.RadioButton2.Text = "Normal"
        'PictureBox6
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(439, 5)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(407, 200)
        Me.PictureBox6.TabIndex = 15
        Me.PictureBox6.TabStop = False
        'PictureBox7
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(14, 5)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(407, 200)
        Me.PictureBox7.TabIndex = 14
        Me.PictureBox7.TabStop = False
        'TabPage2
        Me.TabPage2.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.TabPage2.BackgroundImage = My.Resources.Resources.anti_lag
        Me.TabPage2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TabPage2.Controls.Add(Me.FlatButton4)
        Me.TabPage2.Controls.Add(Me.FlatButton5)
        Me.TabPage2.ImageIndex = 1
        Me.TabPage2.Location = New System.Drawing.Point(4, 44)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(860, 253)
        Me.TabPage2.TabIndex = 8
        Me.TabPage2.Text = " Anti Lag Mode"
        'FlatButton4
        Me.FlatButton4.BackColor = System.Drawing.Color.Transparent
        Me.FlatButton4.BackgroundImage = My.Resources.Resources.OFF
        Me.FlatButton4.BaseColor = System.Drawing.Color.Transparent
        Me.FlatButton4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FlatButton4.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.FlatButton4.Location = New System.Drawing.Point(199, 153)
        Me.FlatButton4.Name = "FlatButton4"
        Me.FlatButton4.Rounded = False
        Me.FlatButton4.Size = New System.Drawing.Size(38, 21)
        Me.FlatButton4.TabIndex = 17
        Me.FlatButton4.TextColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        'FlatButton5
        Me.FlatButton5.BackColor = System.Drawing.Color.Transparent
        Me.FlatButton5.BackgroundImage = My.Resources.Resources._ON
        Me.FlatButton5.BaseColor = System.Drawing.Color.Transparent
        Me.FlatButton5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FlatButton5.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.FlatButton5.Location = New System.Drawing.Point(160, 153)
        Me.FlatButton5.Name = "FlatButton5"
        Me.FlatButton5.Rounded = False
        Me.FlatButton5.Size = New System.Drawing.Size(38, 21)
        Me.FlatButton5.TabIndex = 16
        Me.FlatButton5.TextColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        'TabPage8
        Me.TabPage8.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.TabPage8.BackgroundImage = My.Resources.Resources.selector2
        Me.TabPage8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TabPage8.Controls.Add(Me.FlatButton40)
        Me.TabPage8.Controls.Add(Me.FlatButton41)
        Me.TabPage8.Controls.Add(Me.FlatButton42)
        Me.TabPage8.Controls.Add(Me.FlatButton22)
        Me.TabPage8.Controls.Add(Me.FlatButton36)
        Me.TabPage8.Controls.Add(Me.FlatButton39)
        Me.TabPage8.ImageIndex = 2
        Me.TabPage8.Location = New System.Drawing.Point(4, 44)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(860, 253)
        Me.TabPage8.TabIndex = 9
        Me.TabPage8.Text = "MISC"
        'FlatButton40
        Me.FlatButton40.BackColor = System.Drawing.Color.Transparent
        Me.FlatButton40.BackgroundImage = My.Resources.Resources.OFF
        Me.FlatButton40.BaseColor = System.Drawing.Color.Transparent
        Me.FlatButton40.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FlatButton40.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.FlatButton40.Location = New System.Drawing.Point(300, 47)
        Me.FlatButton40.Name = "FlatButton40"
        Me.FlatButton40.Rounded = False
        Me.FlatButton40.Size = New System.Drawing.Size(38, 21)
        Me.FlatButton40.TabIndex = 41
        Me.FlatButton40.TextColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        'FlatButton41
        Me.FlatButton41.BackColor = System.Drawing.Color.Transparent
        Me.FlatButton41.BackgroundImage = My.Resources.Resources._ON
        Me.FlatButton41.BaseColor = System.Drawing.Color.Transparent
        Me.FlatButton41.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FlatButton41.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.FlatButton41.Location = New System.Drawing.Point(261, 47)
        Me.FlatButton41.Name = "FlatButton41"
        Me.FlatButton41.Rounded = False
        Me.FlatButton41.Size = New System.Drawing.Size(38, 21)
        Me.FlatButton41.TabIndex = 40
        Me.FlatButton41.TextColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        'FlatButton42
        Me.FlatButton42.BackColor = System.Drawing.Color.Transparent
        Me.FlatButton42.BackgroundImage = My.Resources.Resources.EDPA
        Me.FlatButton42.BaseColor = System.Drawing.Color.Transparent
        Me.FlatButton42.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FlatButton42.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.FlatButton42.Location = New System.Drawing.Point(8, 42)
        Me.FlatButton42.Name = "FlatButton42"
        Me.FlatButton42.Rounded = False
        Me.FlatButton42.Size = New System.Drawing.Size(250, 27)
        Me.FlatButton42.TabIndex = 39
        Me.FlatButton42.TextColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        'FlatButton22
        Me.FlatButton22.BackColor = System.Drawing.Color.Transparent
        Me.FlatButton22.BackgroundImage = My.Resources.Resources.OFF
        Me.FlatButton22.BaseColor = System.Drawing.Color.Transparent
        Me.FlatButton22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FlatButton22.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.FlatButton22.Location = New System.Drawing.Point(208, 10)
        Me.FlatButton22.Name = "FlatButton22"
        Me.FlatButton22.Rounded = False
        Me.FlatButton22.Size = New System.Drawing.Size(38, 21)
        Me.FlatButton22.TabIndex = 38
        Me.FlatButton22.TextColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        'FlatButton36
        Me.FlatButton36.BackColor = System.Drawing.Color.Transparent
        Me.FlatButton36.BackgroundImage = My.Resources.Resources._ON
        Me.FlatButton36.BaseColor = System.Drawing.Color.Transparent
        Me.FlatButton36.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FlatButton36.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.FlatButton36.Location = New System.Drawing.Point(169, 10)
        Me.FlatButton36.Name = "FlatButton36"
        Me.FlatButton36.Rounded = False
        Me.FlatButton36.Size = New System.Drawing.Size(38, 21)
        Me.FlatButton36.TabIndex = 37
        Me.FlatButton36.TextColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        'FlatButton39
        Me.FlatButton39.BackColor = System.Drawing.Color.Transparent
        Me.FlatButton39.BackgroundImage = My.Resources.Resources.egstadiums
        Me.FlatButton39.BaseColor = System.Drawing.Color.Transparent
        Me.FlatButton39.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FlatButton39.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.FlatButton39.Location = New System.Drawing.Point(5, 5)
        Me.FlatButton39.Name = "FlatButton39"
        Me.FlatButton39.Rounded = False
        Me.FlatButton39.Size = New System.Drawing.Size(160, 27)
        Me.FlatButton39.TabIndex = 36
        Me.FlatButton39.TextColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        'TabPage6
        Me.TabPage6.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.TabPage6.BackgroundImage = My.Resources.Resources.selector2
        Me.TabPage6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TabPage6.Controls.Add(Me.GroupBox2)
        Me.TabPage6.ImageIndex = 14
        Me.TabPage6.Location = New System.Drawing.Point(4, 44)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(860, 297)
        Me.TabPage6.TabIndex = 11
        Me.TabPage6.Text = "   ML Coach"
        'GroupBox2
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.GroupBox5)
        Me.GroupBox2.Controls.Add(Me.PictureBox2)
        Me.GroupBox2.Location = New System.Drawing.Point(-4, 1)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(868, 295)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Master League Coach"
        'GroupBox5
        Me.GroupBox5.Controls.Add(Me.FlatButton3)
        Me.GroupBox5.Controls.Add(Me.FlatComboBox1)
        Me.GroupBox5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.GroupBox5.Location = New System.Drawing.Point(10, 20)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(198, 269)
        Me.GroupBox5.TabIndex = 9
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Select Master League Coach"
        'FlatButton3
        Me.FlatButton3.BackColor = System.Drawing.Color.Transparent
        Me.FlatButton3.BackgroundImage = My.Resources.Resources.apply
        Me.FlatButton3.BaseColor = System.Drawing.Color.Transparent
        Me.FlatButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FlatButton3.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.FlatButton3.ForeColor = System.Drawing.Color.Transparent
        Me.FlatButton3.Location = New System.Drawing.Point(6, 207)
        Me.FlatButton3.Name = "FlatButton3"
        Me.FlatButton3.Rounded = False
        Me.FlatButton3.Size = New System.Drawing.Size(186, 54)
        Me.FlatButton3.TabIndex = 1
        Me.FlatButton3.TextColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        'FlatComboBox1
        Me.FlatComboBox1.BackColor = System.Drawing.Color.Black
        Me.FlatComboBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FlatComboBox1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.FlatComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FlatComboBox1.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.FlatComboBox1.ForeColor = System.Drawing.Color.Black
        Me.FlatComboBox1.FormattingEnabled = True
        Me.FlatComboBox1.HoverColor = System.Drawing.Color.FromArgb(CType(CType(13, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.FlatComboBox1.ItemHeight = 18
        Me.FlatComboBox1.Items.AddRange(New Object() {"A.Conti", "M.Sarri", "Q.Setien", "C.Ancelotti", "J.Mourinho", "J.Klopp", "Pep Guardiola", "Zidane", "Ernesto Valverde", "Lampard", "Solskjær", "Unai Emery", "Diego Simeone", "Pochettino", "Santo", "lnzaghi", "Tuchel", "Renie Welier", "P.Carteron", "Erik Ten Hag", "Default"})
        Me.FlatComboBox1.Location = New System.Drawing.Point(6, 22)
        Me.FlatComboBox1.Name = "FlatComboBox1"
        Me.FlatComboBox1.Size = New System.Drawing.Size(186, 24)
        Me.FlatComboBox1.TabIndex = 0
        'PictureBox2
        Me.PictureBox2.Location = New System.Drawing.Point(214, 5)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(646, 290)
        Me.PictureBox2.TabIndex = 8
        Me.PictureBox2.TabStop = False
        'TabPage9
        Me.TabPage9.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.TabPage9.BackgroundImage = My.Resources.Resources.selector2
        Me.TabPage9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TabPage9.Controls.Add(Me.GroupBox6)
        Me.TabPage9.ImageIndex = 3
        Me.TabPage9.Location = New System.Drawing.Point(4, 44)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(860, 297)
        Me.TabPage9.TabIndex = 12
        Me.TabPage9.Text = "Menus"
        'GroupBox6
        Me.GroupBox6.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox6.Controls.Add(Me.GroupBox7)
        Me.GroupBox6.Controls.Add(Me.PictureBox4)
        Me.GroupBox6.Location = New System.Drawing.Point(-4, 1)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(868, 295)
        Me.GroupBox6.TabIndex = 3
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Menus Theme"
        'GroupBox7
        Me.GroupBox7.Controls.Add(Me.FlatButton17)
        Me.GroupBox7.Controls.Add(Me.FlatComboBox3)
        Me.GroupBox7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.GroupBox7.Location = New System.Drawing.Point(10, 20)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(198, 269)
        Me.GroupBox7.TabIndex = 9
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Select Menus Theme"
        'FlatButton17
        Me.FlatButton17.BackColor = System.Drawing.Color.Transparent
        Me.FlatButton17.BackgroundImage = My.Resources.Resources.apply
        Me.FlatButton17.BaseColor = System.Drawing.Color.Transparent
        Me.FlatButton17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FlatButton17.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.FlatButton17.ForeColor = System.Drawing.Color.Transparent
        Me.FlatButton17.Location = New System.Drawing.Point(6, 207)
        Me.FlatButton17.Name = "FlatButton17"
        Me.FlatButton17.Rounded = False
        Me.FlatButton17.Size = New System.Drawing.Size(186, 54)
        Me.FlatButton17.TabIndex = 1
        Me.FlatButton17.TextColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        'FlatComboBox3
        Me.FlatComboBox3.BackColor = System.Drawing.Color.Black
        Me.FlatComboBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FlatComboBox3.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.FlatComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FlatComboBox3.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.FlatComboBox3.ForeColor = System.Drawing.Color.Black
        Me.FlatComboBox3.FormattingEnabled = True
        Me.FlatComboBox3.HoverColor = System.Drawing.Color.FromArgb(CType(CType(13, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.FlatComboBox3.ItemHeight = 18
        Me.FlatComboBox3.Items.AddRange(New Object() {"FIFA Style 1", "FIFA Style 2", "FIFA Style 3"})
        Me.FlatComboBox3.Location = New System.Drawing.Point(6, 22)
        Me.FlatComboBox3.Name = "FlatComboBox3"
        Me.FlatComboBox3.Size = New System.Drawing.Size(186, 24)
        Me.FlatComboBox3.TabIndex = 0
        'PictureBox4
        Me.PictureBox4.Location = New System.Drawing.Point(214, 5)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(646, 290)
        Me.PictureBox4.TabIndex = 8
        Me.PictureBox4.TabStop = False
        'TabPage3
        Me.TabPage3.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.TabPage3.BackgroundImage = My.Resources.Resources.selector2
        Me.TabPage3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TabPage3.Controls.Add(Me.FlatButton12)
        Me.TabPage3.Controls.Add(Me.FlatButton11)
        Me.TabPage3.Controls.Add(Me.FlatButton10)
        Me.TabPage3.Controls.Add(Me.FlatButton9)
        Me.TabPage3.Controls.Add(Me.FlatButton8)
        Me.TabPage3.Controls.Add(Me.GroupBox1)
        Me.TabPage3.ImageIndex = 2
        Me.TabPage3.Location = New System.Drawing.Point(4, 44)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(860, 297)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Others"
        'FlatButton12
        Me.FlatButton12.BackColor = System.Drawing.Color.Transparent
        Me.FlatButton12.BackgroundImage = My.Resources.Resources.footer1
        Me.FlatButton12.BaseColor = System.Drawing.Color.Transparent
        Me.FlatButton12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FlatButton12.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.FlatButton12.Location = New System.Drawing.Point(259, 249)
        Me.FlatButton12.Name = "FlatButton12"
        Me.FlatButton12.Rounded = False
        Me.FlatButton12.Size = New System.Drawing.Size(591, 41)
        Me.FlatButton12.TabIndex = 11
        Me.FlatButton12.TextColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        'FlatButton11
        Me.FlatButton11.BackColor = System.Drawing.Color.Transparent
        Me.FlatButton11.BackgroundImage = My.Resources.Resources._OF
        Me.FlatButton11.BaseColor = System.Drawing.Color.Transparent
        Me.FlatButton11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FlatButton11.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.FlatButton11.Location = New System.Drawing.Point(559, 5)
        Me.FlatButton11.Name = "FlatButton11"
        Me.FlatButton11.Rounded = False
        Me.FlatButton11.Size = New System.Drawing.Size(290, 117)
        Me.FlatButton11.TabIndex = 10
        Me.FlatButton11.TextColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        'FlatButton10
        Me.FlatButton10.BackColor = System.Drawing.Color.Transparent
        Me.FlatButton10.BackgroundImage = My.Resources.Resources.facebook
        Me.FlatButton10.BaseColor = System.Drawing.Color.Transparent
        Me.FlatButton10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FlatButton10.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.FlatButton10.Location = New System.Drawing.Point(559, 125)
        Me.FlatButton10.Name = "FlatButton10"
        Me.FlatButton10.Rounded = False
        Me.FlatButton10.Size = New System.Drawing.Size(290, 117)
        Me.FlatButton10.TabIndex = 9
        Me.FlatButton10.TextColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        'FlatButton9
        Me.FlatButton9.BackColor = System.Drawing.Color.Transparent
        Me.FlatButton9.BackgroundImage = My.Resources.Resources.fbgroup
        Me.FlatButton9.BaseColor = System.Drawing.Color.Transparent
        Me.FlatButton9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FlatButton9.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.FlatButton9.Location = New System.Drawing.Point(266, 125)
        Me.FlatButton9.Name = "FlatButton9"
        Me.FlatButton9.Rounded = False
        Me.FlatButton9.Size = New System.Drawing.Size(290, 117)
        Me.FlatButton9.TabIndex = 8
        Me.FlatButton9.TextColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        'FlatButton8
        Me.FlatButton8.BackColor = System.Drawing.Color.Transparent
        Me.FlatButton8.BackgroundImage = My.Resources.Resources.dpfilelist
        Me.FlatButton8.BaseColor = System.Drawing.Color.Transparent
        Me.FlatButton8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FlatButton8.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.FlatButton8.Location = New System.Drawing.Point(266, 5)
        Me.FlatButton8.Name = "FlatButton8"
        Me.FlatButton8.Rounded = False
        Me.FlatButton8.Size = New System.Drawing.Size(290, 117)
        Me.FlatButton8.TabIndex = 7
        Me.FlatButton8.TextColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        'GroupBox1
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.FlatButton35)
        Me.GroupBox1.Controls.Add(Me.FlatButton31)
        Me.GroupBox1.Controls.Add(Me.FlatButton34)
        Me.GroupBox1.Controls.Add(Me.FlatButton29)
        Me.GroupBox1.Controls.Add(Me.FlatButton37)
        Me.GroupBox1.Controls.Add(Me.FlatButton38)
        Me.GroupBox1.Controls.Add(Me.FlatButton33)
        Me.GroupBox1.Controls.Add(Me.FlatButton32)
        Me.GroupBox1.Controls.Add(Me.FlatButton30)
        Me.GroupBox1.Controls.Add(Me.FlatButton27)
        Me.GroupBox1.Controls.Add(Me.FlatButton28)
        Me.GroupBox1.Controls.Add(Me.FlatButton19)
        Me.GroupBox1.Controls.Add(Me.FlatButton26)
        Me.GroupBox1.Controls.Add(Me.FlatButton14)
        Me.GroupBox1.Controls.Add(Me.FlatButton13)
        Me.GroupBox1.Controls.Add(Me.FlatButton23)
        Me.GroupBox1.Controls.Add(Me.FlatButton18)
        Me.GroupBox1.Controls.Add(Me.FlatButton15)
        Me.GroupBox1.Controls.Add(Me.FlatButton7)
        Me.GroupBox1.Controls.Add(Me.FlatButton6)
        Me.GroupBox1.Location = New System.Drawing.Point(3, -2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(251, 292)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        'FlatButton35
        Me.FlatButton35.BackColor = System.Drawing.Color.Transparent
        Me.FlatButton35.BaseColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.FlatButton35.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FlatButton35.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FlatButton35.Location = New System.Drawing.Point(3, 211)
        Me.FlatButton35.Name = "FlatButton35"
        Me.FlatButton35.Rounded = False
        Me.FlatButton35.Size = New System.Drawing.Size(95, 17)
        Me.FlatButton35.TabIndex = 12
        Me.FlatButton35.Text = "Restore Default"
        Me.FlatButton35.TextColor = System.Drawing.Color.White
        'FlatButton31
        Me.FlatButton31.BackColor = System.Drawing.Color.Transparent
        Me.FlatButton31.BackgroundImage = My.Resources.Resources.night1
        Me.FlatButton31.BaseColor = System.Drawing.Color.Transparent
        Me.FlatButton31.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FlatButton31.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.FlatButton31.Location = New System.Drawing.Point(210, 149)
        Me.FlatButton31.Name = "FlatButton31"
        Me.FlatButton31.Rounded = False
        Me.FlatButton31.Size = New System.Drawing.Size(38, 21)
        Me.FlatButton31.TabIndex = 32
        Me.FlatButton31.TextColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        'FlatButton34
        Me.FlatButton34.BackColor = System.Drawing.Color.Transparent
        Me.FlatButton34.BackgroundImage = My.Resources.Resources.day1
        Me.FlatButton34.BaseColor = System.Drawing.Color.Transparent
        Me.FlatButton34.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FlatButton34.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.FlatButton34.Location = New System.Drawing.Point(171, 149)
        Me.FlatButton34.Name = "FlatButton34"
        Me.FlatButton34.Rounded = False
        Me.FlatButton34.Size = New System.Drawing.Size(38, 21)
        Me.FlatButton34.TabIndex = 31
        Me.FlatButton34.TextColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        'FlatButton29
        Me.FlatButton29.BackColor = System.Drawing.Color.Transparent
        Me.FlatButton29.BackgroundImage = My.Resources.Resources.sunny
        Me.FlatButton29.BaseColor = System.Drawing.Color.Transparent
        Me.FlatButton29.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FlatButton29.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.FlatButton29.Location = New System.Drawing.Point(-2, 143)
        Me.FlatButton29.Name = "FlatButton29"
        Me.FlatButton29.Rounded = False
        Me.FlatButton29.Size = New System.Drawing.Size(34, 34)
        Me.FlatButton29.TabIndex = 30
        Me.FlatButton29.TextColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        'FlatButton37
        Me.FlatButton37.BackColor = System.Drawing.Color.Transparent
        Me.FlatButton37.BackgroundImage = My.Resources.Resources.OFF
        Me.FlatButton37.BaseColor = System.Drawing.Color.Transparent
        Me.FlatButton37.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FlatButton37.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.FlatButton37.Location = New System.Drawing.Point(211, 182)
        Me.FlatButton37.Name = "FlatButton37"
        Me.FlatButton37.Rounded = False
        Me.FlatButton37.Size = New System.Drawing.Size(38, 21)
        Me.FlatButton37.TabIndex = 29
        Me.FlatButton37.TextColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        'FlatButton38
        Me.FlatButton38.BackColor = System.Drawing.Color.Transparent
        Me.FlatButton38.BackgroundImage = My.Resources.Resources._ON
        Me.FlatButton38.BaseColor = System.Drawing.Color.Transparent
        Me.FlatButton38.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FlatButton38.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.FlatButton38.Location = New System.Drawing.Point(172, 182)
        Me.FlatButton38.Name = "FlatButton38"
        Me.FlatButton38.Rounded = False
        Me.FlatButton38.Size = New System.Drawing.Size(38, 21)
        Me.FlatButton38.TabIndex = 28
        Me.FlatButton38.TextColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        'FlatButton33
        Me.FlatButton33.BackColor = System.Drawing.Color.Transparent
        Me.FlatButton33.BackgroundImage = My.Resources.Resources.rainymatches
        Me.FlatButton33.BaseColor = System.Drawing.Color.Transparent
        Me.FlatButton33.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FlatButton33.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.FlatButton33.Location = New System.Drawing.Point(28, 179)
        Me.FlatButton33.Name = "FlatButton33"
        Me.FlatButton33.Rounded = False
        Me.FlatButton33.Size = New System.Drawing.Size(172, 29)
        Me.FlatButton33.TabIndex = 24
        Me.FlatButton33.TextColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        'FlatButton32
        Me.FlatButton32.BackColor = System.Drawing.Color.Transparent
        Me.FlatButton32.BackgroundImage = My.Resources.Resources.timeofmatch
        Me.FlatButton32.BaseColor = System.Drawing.Color.Transparent
        Me.FlatButton32.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FlatButton32.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.FlatButton32.Location = New System.Drawing.Point(18, 148)
        Me.FlatButton32.Name = "FlatButton32"
        Me.FlatButton32.Rounded = False
        Me.FlatButton32.Size = New System.Drawing.Size(172, 29)
        Me.FlatButton32.TabIndex = 23
        Me.FlatButton32.TextColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        'FlatButton30
        Me.FlatButton30.BackColor = System.Drawing.Color.Transparent
        Me.FlatButton30.BackgroundImage = My.Resources.Resources.rainy
        Me.FlatButton30.BaseColor = System.Drawing.Color.Transparent
        Me.FlatButton30.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FlatButton30.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.FlatButton30.Location = New System.Drawing.Point(-1, 178)
        Me.FlatButton30.Name = "FlatButton30"
        Me.FlatButton30.Rounded = False
        Me.FlatButton30.Size = New System.Drawing.Size(34, 34)
        Me.FlatButton30.TabIndex = 21
        Me.FlatButton30.TextColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        'FlatButton27
        Me.FlatButton27.BackColor = System.Drawing.Color.Transparent
        Me.FlatButton27.BackgroundImage = My.Resources.Resources.OFF
        Me.FlatButton27.BaseColor = System.Drawing.Color.Transparent
        Me.FlatButton27.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FlatButton27.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.FlatButton27.Location = New System.Drawing.Point(207, 62)
        Me.FlatButton27.Name = "FlatButton27"
        Me.FlatButton27.Rounded = False
        Me.FlatButton27.Size = New System.Drawing.Size(38, 21)
        Me.FlatButton27.TabIndex = 19
        Me.FlatButton27.TextColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        'FlatButton28
        Me.FlatButton28.BackColor = System.Drawing.Color.Transparent
        Me.FlatButton28.BackgroundImage = My.Resources.Resources._ON
        Me.FlatButton28.BaseColor = System.Drawing.Color.Transparent
        Me.FlatButton28.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FlatButton28.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.FlatButton28.Location = New System.Drawing.Point(168, 62)
        Me.FlatButton28.Name = "FlatButton28"
        Me.FlatButton28.Rounded = False
        Me.FlatButton28.Size = New System.Drawing.Size(38, 21)
        Me.FlatButton28.TabIndex = 18
        Me.FlatButton28.TextColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        'FlatButton19
        Me.FlatButton19.BackColor = System.Drawing.Color.Transparent
        Me.FlatButton19.BackgroundImage = My.Resources.Resources.OFF
        Me.FlatButton19.BaseColor = System.Drawing.Color.Transparent
        Me.FlatButton19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FlatButton19.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.FlatButton19.Location = New System.Drawing.Point(207, 36)
        Me.FlatButton19.Name = "FlatButton19"
        Me.FlatButton19.Rounded = False
        Me.FlatButton19.Size = New System.Drawing.Size(38, 21)
        Me.FlatButton19.TabIndex = 17
        Me.FlatButton19.TextColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        'FlatButton26
        Me.FlatButton26.BackColor = System.Drawing.Color.Transparent
        Me.FlatButton26.BackgroundImage = My.Resources.Resources._ON
        Me.FlatButton26.BaseColor = System.Drawing.Color.Transparent
        Me.FlatButton26.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FlatButton26.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.FlatButton26.Location = New System.Drawing.Point(168, 36)
        Me.FlatButton26.Name = "FlatButton26"
        Me.FlatButton26.Rounded = False
        Me.FlatButton26.Size = New System.Drawing.Size(38, 21)
        Me.FlatButton26.TabIndex = 16
        Me.FlatButton26.TextColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        'FlatButton14
        Me.FlatButton14.BackColor = System.Drawing.Color.Transparent
        Me.FlatButton14.BackgroundImage = My.Resources.Resources.OFF
        Me.FlatButton14.BaseColor = System.Drawing.Color.Transparent
        Me.FlatButton14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FlatButton14.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.FlatButton14.Location = New System.Drawing.Point(207, 10)
        Me.FlatButton14.Name = "FlatButton14"
        Me.FlatButton14.Rounded = False
        Me.FlatButton14.Size = New System.Drawing.Size(38, 21)
        Me.FlatButton14.TabIndex = 15
        Me.FlatButton14.TextColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        'FlatButton13
        Me.FlatButton13.BackColor = System.Drawing.Color.Transparent
        Me.FlatButton13.BackgroundImage = My.Resources.Resources._ON
        Me.FlatButton13.BaseColor = System.Drawing.Color.Transparent
        Me.FlatButton13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FlatButton13.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.FlatButton13.Location = New System.Drawing.Point(168, 10)
        Me.FlatButton13.Name = "FlatButton13"
        Me.FlatButton13.Rounded = False
        Me.FlatButton13.Size = New System.Drawing.Size(38, 21)
        Me.FlatButton13.TabIndex = 14
        Me.FlatButton13.TextColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        'FlatButton23
        Me.FlatButton23.BackColor = System.Drawing.Color.Transparent
        Me.FlatButton23.BackgroundImage = My.Resources.Resources.forca_match_settings
        Me.FlatButton23.BaseColor = System.Drawing.Color.Transparent
        Me.FlatButton23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FlatButton23.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.FlatButton23.Location = New System.Drawing.Point(6, 114)
        Me.FlatButton23.Name = "FlatButton23"
        Me.FlatButton23.Rounded = False
        Me.FlatButton23.Size = New System.Drawing.Size(186, 30)
        Me.FlatButton23.TabIndex = 11
        Me.FlatButton23.TextColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        'FlatButton18
        Me.FlatButton18.BackColor = System.Drawing.Color.Transparent
        Me.FlatButton18.BackgroundImage = My.Resources.Resources.camera
        Me.FlatButton18.BaseColor = System.Drawing.Color.Transparent
        Me.FlatButton18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FlatButton18.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.FlatButton18.Location = New System.Drawing.Point(2, 56)
        Me.FlatButton18.Name = "FlatButton18"
        Me.FlatButton18.Rounded = False
        Me.FlatButton18.Size = New System.Drawing.Size(163, 27)
        Me.FlatButton18.TabIndex = 10
        Me.FlatButton18.TextColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        'FlatButton15
        Me.FlatButton15.BackColor = System.Drawing.Color.Transparent
        Me.FlatButton15.BackgroundImage = My.Resources.Resources.apply
        Me.FlatButton15.BaseColor = System.Drawing.Color.Transparent
        Me.FlatButton15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FlatButton15.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.FlatButton15.ForeColor = System.Drawing.Color.Transparent
        Me.FlatButton15.Location = New System.Drawing.Point(29, 234)
        Me.FlatButton15.Name = "FlatButton15"
        Me.FlatButton15.Rounded = False
        Me.FlatButton15.Size = New System.Drawing.Size(177, 52)
        Me.FlatButton15.TabIndex = 8
        Me.FlatButton15.TextColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        'FlatButton7
        Me.FlatButton7.BackColor = System.Drawing.Color.Transparent
        Me.FlatButton7.BackgroundImage = My.Resources.Resources.replay
        Me.FlatButton7.BaseColor = System.Drawing.Color.Transparent
        Me.FlatButton7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FlatButton7.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.FlatButton7.Location = New System.Drawing.Point(-9, 28)
        Me.FlatButton7.Name = "FlatButton7"
        Me.FlatButton7.Rounded = False
        Me.FlatButton7.Size = New System.Drawing.Size(161, 33)
        Me.FlatButton7.TabIndex = 6
        Me.FlatButton7.TextColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        'FlatButton6
        Me.FlatButton6.BackColor = System.Drawing.Color.Transparent
        Me.FlatButton6.BackgroundImage = My.Resources.Resources.crowd1
        Me.FlatButton6.BaseColor = System.Drawing.Color.Transparent
        Me.FlatButton6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FlatButton6.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.FlatButton6.Location = New System.Drawing.Point(2, 3)
        Me.FlatButton6.Name = "FlatButton6"
        Me.FlatButton6.Rounded = False
        Me.FlatButton6.Size = New System.Drawing.Size(161, 33)
        Me.FlatButton6.TabIndex = 5
        Me.FlatButton6.TextColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        'Form1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(868, 412)
        Me.Controls.Add(Me.FormSkin1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "LantaTo Patch"
        Me.TransparencyKey = System.Drawing.Color.Fuchsia
        Me.TabPage10.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage11.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FormSkin1.ResumeLayout(False)
        Me.FormSkin1.PerformLayout()
        Me.FlatTabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        Me.FlatTabControl2.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage9.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
