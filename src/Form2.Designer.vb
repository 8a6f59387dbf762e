<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
    Inherits MaterialSkin.Controls.MaterialForm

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
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.XylosNotice1 = New Raven_Cleanup.XylosNotice()
        Me.XylosTabControl1 = New Raven_Cleanup.XylosTabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.XylosProgressBar1 = New Raven_Cleanup.XylosProgressBar()
        Me.MaterialRaisedButton3 = New MaterialSkin.Controls.MaterialRaisedButton()
        Me.MaterialRaisedButton2 = New MaterialSkin.Controls.MaterialRaisedButton()
        Me.MaterialRaisedButton1 = New MaterialSkin.Controls.MaterialRaisedButton()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.BasicPanel2 = New MaterialSkin.Controls.Panels.BasicPanel(Me.components)
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.BasicPanel1 = New MaterialSkin.Controls.Panels.BasicPanel(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.XylosTextBox1 = New Raven_Cleanup.XylosTextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.XylosButton1 = New Raven_Cleanup.XylosButton()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.MaterialCheckBox1 = New MaterialSkin.Controls.MaterialCheckBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.MaterialCheckBox2 = New MaterialSkin.Controls.MaterialCheckBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.MaterialCheckBox3 = New MaterialSkin.Controls.MaterialCheckBox()
        Me.MaterialCheckBox4 = New MaterialSkin.Controls.MaterialCheckBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.MaterialCheckBox5 = New MaterialSkin.Controls.MaterialCheckBox()
        Me.MaterialCheckBox6 = New MaterialSkin.Controls.MaterialCheckBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XylosTabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.BasicPanel2.SuspendLayout()
        Me.BasicPanel1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "1440090854_check.ico")
        Me.ImageList1.Images.SetKeyName(1, "1440090885_free-29.ico")
        Me.ImageList1.Images.SetKeyName(2, "1440090889_free-29.png")
        Me.ImageList1.Images.SetKeyName(3, "1440090891_check.png")
        Me.ImageList1.Images.SetKeyName(4, "1440090900_home.png")
        Me.ImageList1.Images.SetKeyName(5, "1440090904_home.ico")
        Me.ImageList1.Images.SetKeyName(6, "1440090906_save.png")
        Me.ImageList1.Images.SetKeyName(7, "1440090909_save.ico")
        Me.ImageList1.Images.SetKeyName(8, "1440090912_computer.png")
        Me.ImageList1.Images.SetKeyName(9, "1440090915_computer.ico")
        Me.ImageList1.Images.SetKeyName(10, "1440090918_folder-close.png")
        Me.ImageList1.Images.SetKeyName(11, "1440090921_folder-close.ico")
        Me.ImageList1.Images.SetKeyName(12, "1440090923_download.png")
        Me.ImageList1.Images.SetKeyName(13, "1440090926_download.ico")
        Me.ImageList1.Images.SetKeyName(14, "1440090930_login.ico")
        Me.ImageList1.Images.SetKeyName(15, "1440090940_login.png")
        Me.ImageList1.Images.SetKeyName(16, "1440090944_logout.ico")
        Me.ImageList1.Images.SetKeyName(17, "1440090946_logout.png")
        Me.ImageList1.Images.SetKeyName(18, "1440090951_list-alt.ico")
        Me.ImageList1.Images.SetKeyName(19, "1440090953_list-alt.png")
        Me.ImageList1.Images.SetKeyName(20, "1440090961_ok-sign.ico")
        Me.ImageList1.Images.SetKeyName(21, "1440090963_ok-sign.png")
        Me.ImageList1.Images.SetKeyName(22, "1440090968_gears.ico")
        Me.ImageList1.Images.SetKeyName(23, "1440090970_gears.png")
        Me.ImageList1.Images.SetKeyName(24, "1440090976_download-alt.ico")
        Me.ImageList1.Images.SetKeyName(25, "1440090978_download-alt.png")
        Me.ImageList1.Images.SetKeyName(26, "1440090987_info-sign.ico")
        Me.ImageList1.Images.SetKeyName(27, "1440090989_info-sign.png")
        Me.ImageList1.Images.SetKeyName(28, "1440090992_box-open.ico")
        Me.ImageList1.Images.SetKeyName(29, "1440090994_box-open.png")
        Me.ImageList1.Images.SetKeyName(30, "1440090997_trash.ico")
        Me.ImageList1.Images.SetKeyName(31, "1440090999_trash.png")
        Me.ImageList1.Images.SetKeyName(32, "1440091008_lock.ico")
        Me.ImageList1.Images.SetKeyName(33, "1440091010_lock.png")
        Me.ImageList1.Images.SetKeyName(34, "1440091023_screenshot.ico")
        Me.ImageList1.Images.SetKeyName(35, "1440091025_screenshot.png")
        Me.ImageList1.Images.SetKeyName(36, "1440091030_shopping-cart.ico")
        Me.ImageList1.Images.SetKeyName(37, "1440091031_shopping-cart.png")
        Me.ImageList1.Images.SetKeyName(38, "1440091039_tag.ico")
        Me.ImageList1.Images.SetKeyName(39, "1440091041_tag.png")
        Me.ImageList1.Images.SetKeyName(40, "1440091056_basket.ico")
        Me.ImageList1.Images.SetKeyName(41, "1440091058_basket.png")
        Me.ImageList1.Images.SetKeyName(42, "1440091061_router.ico")
        Me.ImageList1.Images.SetKeyName(43, "1440091063_router.png")
        Me.ImageList1.Images.SetKeyName(44, "1440091080_cog.ico")
        Me.ImageList1.Images.SetKeyName(45, "1440091082_cog.png")
        Me.ImageList1.Images.SetKeyName(46, "1440091094_lock-alt.ico")
        Me.ImageList1.Images.SetKeyName(47, "1440091096_lock-alt.png")
        Me.ImageList1.Images.SetKeyName(48, "1440091105_gift.ico")
        Me.ImageList1.Images.SetKeyName(49, "1440091107_gift.png")
        Me.ImageList1.Images.SetKeyName(50, "1440091115_anchor.ico")
        Me.ImageList1.Images.SetKeyName(51, "1440091117_anchor.png")
        Me.ImageList1.Images.SetKeyName(52, "1440091122_warning-sign.ico")
        Me.ImageList1.Images.SetKeyName(53, "1440091124_warning-sign.png")
        Me.ImageList1.Images.SetKeyName(54, "1440091155_bullhorn.ico")
        Me.ImageList1.Images.SetKeyName(55, "1440091157_bullhorn.png")
        Me.ImageList1.Images.SetKeyName(56, "1440091169_wrench.ico")
        Me.ImageList1.Images.SetKeyName(57, "1440091171_wrench.png")
        Me.ImageList1.Images.SetKeyName(58, "1440091180_th.ico")
        Me.ImageList1.Images.SetKeyName(59, "1440091182_th.png")
        Me.ImageList1.Images.SetKeyName(60, "1440091187_th-large.ico")
        Me.ImageList1.Images.SetKeyName(61, "1440091189_th-large.png")
        Me.ImageList1.Images.SetKeyName(62, "1440091203_star.ico")
        Me.ImageList1.Images.SetKeyName(63, "1440091205_star.png")
        Me.ImageList1.Images.SetKeyName(64, "1440091208_database.ico")
        Me.ImageList1.Images.SetKeyName(65, "1440091210_database.png")
        Me.ImageList1.Images.SetKeyName(66, "1440091213_retweet.ico")
        Me.ImageList1.Images.SetKeyName(67, "1440091215_retweet.png")
        Me.ImageList1.Images.SetKeyName(68, "1440091219_qrcode.ico")
        Me.ImageList1.Images.SetKeyName(69, "1440091221_qrcode.png")
        Me.ImageList1.Images.SetKeyName(70, "1440091230_exclamation-sign.ico")
        Me.ImageList1.Images.SetKeyName(71, "1440091232_exclamation-sign.png")
        Me.ImageList1.Images.SetKeyName(72, "1440091242_comment.ico")
        Me.ImageList1.Images.SetKeyName(73, "1440091245_comment.png")
        Me.ImageList1.Images.SetKeyName(74, "1440091256_remove-sign.ico")
        Me.ImageList1.Images.SetKeyName(75, "1440091258_remove-sign.png")
        Me.ImageList1.Images.SetKeyName(76, "1440091284_free-27.ico")
        Me.ImageList1.Images.SetKeyName(77, "1440091286_free-27.png")
        Me.ImageList1.Images.SetKeyName(78, "1440091289_free-14.ico")
        Me.ImageList1.Images.SetKeyName(79, "1440091291_free-14.png")
        Me.ImageList1.Images.SetKeyName(80, "1440091294_free-09.ico")
        Me.ImageList1.Images.SetKeyName(81, "1440091296_free-09.png")
        Me.ImageList1.Images.SetKeyName(82, "1440091299_free-05.ico")
        Me.ImageList1.Images.SetKeyName(83, "1440091301_free-05.png")
        Me.ImageList1.Images.SetKeyName(84, "1440091308_free-16.ico")
        Me.ImageList1.Images.SetKeyName(85, "1440091310_free-16.png")
        Me.ImageList1.Images.SetKeyName(86, "1440091314_free-21.ico")
        Me.ImageList1.Images.SetKeyName(87, "1440091317_free-21.png")
        Me.ImageList1.Images.SetKeyName(88, "1440091324_free-32.ico")
        Me.ImageList1.Images.SetKeyName(89, "1440091326_free-32.png")
        Me.ImageList1.Images.SetKeyName(90, "1440091329_free-33.ico")
        Me.ImageList1.Images.SetKeyName(91, "1440091331_free-33.png")
        Me.ImageList1.Images.SetKeyName(92, "1440117129_icon-24-key.png")
        Me.ImageList1.Images.SetKeyName(93, "1440117141_icon-24-key.ico")
        Me.ImageList1.Images.SetKeyName(94, "1440117396_free-24.png")
        Me.ImageList1.Images.SetKeyName(95, "1440374484_facebook.ico")
        Me.ImageList1.Images.SetKeyName(96, "1440374504_twitter.ico")
        Me.ImageList1.Images.SetKeyName(97, "1440374508_youtube2.ico")
        Me.ImageList1.Images.SetKeyName(98, "1440374512_twitch.ico")
        Me.ImageList1.Images.SetKeyName(99, "1440374515_googleplus.ico")
        Me.ImageList1.Images.SetKeyName(100, "1440374528_windows8.ico")
        Me.ImageList1.Images.SetKeyName(101, "1440374530_windows8.png")
        Me.ImageList1.Images.SetKeyName(102, "1440374533_email.ico")
        Me.ImageList1.Images.SetKeyName(103, "1440374535_email.png")
        Me.ImageList1.Images.SetKeyName(104, "1440374538_cloudapp.ico")
        Me.ImageList1.Images.SetKeyName(105, "1440374540_cloudapp.png")
        Me.ImageList1.Images.SetKeyName(106, "1440374759_facebook.png")
        Me.ImageList1.Images.SetKeyName(107, "1440374765_twitter.png")
        Me.ImageList1.Images.SetKeyName(108, "1440374767_youtube2.png")
        Me.ImageList1.Images.SetKeyName(109, "1440374775_twitch.png")
        Me.ImageList1.Images.SetKeyName(110, "1440374777_googleplus.png")
        Me.ImageList1.Images.SetKeyName(111, "splashlogo.png")
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImage = My.Resources.Resources._1440090999_trash
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox1.Location = New System.Drawing.Point(12, 24)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(35, 35)
        Me.PictureBox1.TabIndex = 26
        Me.PictureBox1.TabStop = False
        '
        'Timer1
        '
        '
        'XylosNotice1
        '
        Me.XylosNotice1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.XylosNotice1.Cursor = System.Windows.Forms.Cursors.Default
        Me.XylosNotice1.Enabled = False
        Me.XylosNotice1.Location = New System.Drawing.Point(184, 27)
        Me.XylosNotice1.Multiline = True
        Me.XylosNotice1.Name = "XylosNotice1"
        Me.XylosNotice1.ReadOnly = True
        Me.XylosNotice1.Size = New System.Drawing.Size(602, 30)
        Me.XylosNotice1.TabIndex = 24
        Me.XylosNotice1.Tag = ""
        Me.XylosNotice1.Text = "Some files may be left over in some locations! Please remove manually or try aga" & _
    "in."
        Me.XylosNotice1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.XylosNotice1.Visible = False
        '
        'XylosTabControl1
        '
        Me.XylosTabControl1.Alignment = System.Windows.Forms.TabAlignment.Left
        Me.XylosTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XylosTabControl1.Controls.Add(Me.TabPage1)
        Me.XylosTabControl1.Controls.Add(Me.TabPage3)
        Me.XylosTabControl1.Controls.Add(Me.TabPage2)
        Me.XylosTabControl1.FirstHeaderBorder = False
        Me.XylosTabControl1.ImageList = Me.ImageList1
        Me.XylosTabControl1.ItemSize = New System.Drawing.Size(40, 180)
        Me.XylosTabControl1.Location = New System.Drawing.Point(0, 60)
        Me.XylosTabControl1.Multiline = True
        Me.XylosTabControl1.Name = "XylosTabControl1"
        Me.XylosTabControl1.SelectedIndex = 0
        Me.XylosTabControl1.Size = New System.Drawing.Size(790, 293)
        Me.XylosTabControl1.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.XylosTabControl1.TabIndex = 23
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.White
        Me.TabPage1.Controls.Add(Me.XylosProgressBar1)
        Me.TabPage1.Controls.Add(Me.MaterialRaisedButton3)
        Me.TabPage1.Controls.Add(Me.MaterialRaisedButton2)
        Me.TabPage1.Controls.Add(Me.MaterialRaisedButton1)
        Me.TabPage1.Controls.Add(Me.ListBox1)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(Me.Button2)
        Me.TabPage1.Controls.Add(Me.Button3)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TabPage1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(142, Byte), Integer))
        Me.TabPage1.ImageIndex = 57
        Me.TabPage1.Location = New System.Drawing.Point(184, 4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(602, 285)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Cleanup"
        '
        'XylosProgressBar1
        '
        Me.XylosProgressBar1.BackgroundColor = System.Drawing.Color.Green
        Me.XylosProgressBar1.Location = New System.Drawing.Point(506, 247)
        Me.XylosProgressBar1.Maximum = 1000
        Me.XylosProgressBar1.Minimum = 0
        Me.XylosProgressBar1.Name = "XylosProgressBar1"
        Me.XylosProgressBar1.Size = New System.Drawing.Size(75, 23)
        Me.XylosProgressBar1.Stripes = System.Drawing.Color.DarkGreen
        Me.XylosProgressBar1.TabIndex = 26
        Me.XylosProgressBar1.Text = "XylosProgressBar1"
        Me.XylosProgressBar1.Value = 0
        Me.XylosProgressBar1.Visible = False
        '
        'MaterialRaisedButton3
        '
        Me.MaterialRaisedButton3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MaterialRaisedButton3.Depth = 0
        Me.MaterialRaisedButton3.Location = New System.Drawing.Point(403, 80)
        Me.MaterialRaisedButton3.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialRaisedButton3.Name = "MaterialRaisedButton3"
        Me.MaterialRaisedButton3.Primary = True
        Me.MaterialRaisedButton3.Size = New System.Drawing.Size(191, 34)
        Me.MaterialRaisedButton3.TabIndex = 25
        Me.MaterialRaisedButton3.Text = "Clean Unnecessary Files"
        Me.MaterialRaisedButton3.UseVisualStyleBackColor = True
        '
        'MaterialRaisedButton2
        '
        Me.MaterialRaisedButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MaterialRaisedButton2.Depth = 0
        Me.MaterialRaisedButton2.Location = New System.Drawing.Point(403, 43)
        Me.MaterialRaisedButton2.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialRaisedButton2.Name = "MaterialRaisedButton2"
        Me.MaterialRaisedButton2.Primary = True
        Me.MaterialRaisedButton2.Size = New System.Drawing.Size(191, 34)
        Me.MaterialRaisedButton2.TabIndex = 24
        Me.MaterialRaisedButton2.Text = "Clean Recycle Bin"
        Me.MaterialRaisedButton2.UseVisualStyleBackColor = True
        '
        'MaterialRaisedButton1
        '
        Me.MaterialRaisedButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MaterialRaisedButton1.Depth = 0
        Me.MaterialRaisedButton1.Location = New System.Drawing.Point(403, 6)
        Me.MaterialRaisedButton1.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialRaisedButton1.Name = "MaterialRaisedButton1"
        Me.MaterialRaisedButton1.Primary = True
        Me.MaterialRaisedButton1.Size = New System.Drawing.Size(191, 34)
        Me.MaterialRaisedButton1.TabIndex = 23
        Me.MaterialRaisedButton1.Text = "Clean Junk Files"
        Me.MaterialRaisedButton1.UseVisualStyleBackColor = True
        '
        'ListBox1
        '
        Me.ListBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 15
        Me.ListBox1.Location = New System.Drawing.Point(3, 116)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(596, 167)
        Me.ListBox1.TabIndex = 19
        '
        'Button1
        '
        Me.Button1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button1.Location = New System.Drawing.Point(6, 247)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(180, 30)
        Me.Button1.TabIndex = 20
        Me.Button1.Text = "Clean Junk"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button2.Location = New System.Drawing.Point(109, 247)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(180, 30)
        Me.Button2.TabIndex = 21
        Me.Button2.Text = "Empty Recycle Bin"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button3.Location = New System.Drawing.Point(229, 247)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(180, 30)
        Me.Button3.TabIndex = 22
        Me.Button3.Text = "Clean Unnecessary Files"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 20.0!)
        Me.Label2.Location = New System.Drawing.Point(6, 3)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(135, 37)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Junk Files:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 20.0!)
        Me.Label7.Location = New System.Drawing.Point(196, 3)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(32, 37)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "0"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 20.0!)
        Me.Label6.Location = New System.Drawing.Point(196, 40)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(32, 37)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "0"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 20.0!)
        Me.Label4.Location = New System.Drawing.Point(6, 77)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(184, 37)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Program Files:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 20.0!)
        Me.Label5.Location = New System.Drawing.Point(196, 78)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(32, 37)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "0"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 20.0!)
        Me.Label3.Location = New System.Drawing.Point(6, 40)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(154, 37)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Recycle Bin:"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.White
        Me.TabPage3.Controls.Add(Me.BasicPanel2)
        Me.TabPage3.Controls.Add(Me.BasicPanel1)
        Me.TabPage3.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TabPage3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(142, Byte), Integer))
        Me.TabPage3.ImageIndex = 26
        Me.TabPage3.Location = New System.Drawing.Point(184, 4)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(602, 285)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Details"
        '
        'BasicPanel2
        '
        Me.BasicPanel2.Controls.Add(Me.Label10)
        Me.BasicPanel2.Controls.Add(Me.Label11)
        Me.BasicPanel2.Controls.Add(Me.Label8)
        Me.BasicPanel2.Controls.Add(Me.Label9)
        Me.BasicPanel2.Location = New System.Drawing.Point(0, 54)
        Me.BasicPanel2.Name = "BasicPanel2"
        Me.BasicPanel2.Size = New System.Drawing.Size(602, 235)
        Me.BasicPanel2.TabIndex = 4
        '
        'Label10
        '
        Me.Label10.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 20.0!)
        Me.Label10.Location = New System.Drawing.Point(3, 74)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(139, 37)
        Me.Label10.TabIndex = 3
        Me.Label10.Text = "Total Files:"
        '
        'Label11
        '
        Me.Label11.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 20.0!)
        Me.Label11.Location = New System.Drawing.Point(179, 74)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(32, 37)
        Me.Label11.TabIndex = 4
        Me.Label11.Text = "0"
        '
        'Label8
        '
        Me.Label8.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 20.0!)
        Me.Label8.Location = New System.Drawing.Point(3, 10)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(140, 37)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "Total Junk:"
        '
        'Label9
        '
        Me.Label9.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 20.0!)
        Me.Label9.Location = New System.Drawing.Point(179, 10)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(78, 37)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "0 MB"
        '
        'BasicPanel1
        '
        Me.BasicPanel1.Controls.Add(Me.Label1)
        Me.BasicPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.BasicPanel1.Location = New System.Drawing.Point(0, 0)
        Me.BasicPanel1.Name = "BasicPanel1"
        Me.BasicPanel1.Size = New System.Drawing.Size(602, 61)
        Me.BasicPanel1.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.Label1.Location = New System.Drawing.Point(88, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(426, 46)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Space That Can Be Cleaned"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.White
        Me.TabPage2.Controls.Add(Me.MaterialCheckBox6)
        Me.TabPage2.Controls.Add(Me.MaterialCheckBox5)
        Me.TabPage2.Controls.Add(Me.Label16)
        Me.TabPage2.Controls.Add(Me.MaterialCheckBox4)
        Me.TabPage2.Controls.Add(Me.MaterialCheckBox3)
        Me.TabPage2.Controls.Add(Me.Label15)
        Me.TabPage2.Controls.Add(Me.Label14)
        Me.TabPage2.Controls.Add(Me.MaterialCheckBox2)
        Me.TabPage2.Controls.Add(Me.Label13)
        Me.TabPage2.Controls.Add(Me.MaterialCheckBox1)
        Me.TabPage2.Controls.Add(Me.ListBox2)
        Me.TabPage2.Controls.Add(Me.XylosButton1)
        Me.TabPage2.Controls.Add(Me.Label12)
        Me.TabPage2.Controls.Add(Me.XylosTextBox1)
        Me.TabPage2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TabPage2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(142, Byte), Integer))
        Me.TabPage2.ImageIndex = 44
        Me.TabPage2.Location = New System.Drawing.Point(184, 4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(602, 285)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Settings"
        '
        'XylosTextBox1
        '
        Me.XylosTextBox1.Enabled = False
        Me.XylosTextBox1.EnabledCalc = True
        Me.XylosTextBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.XylosTextBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(142, Byte), Integer))
        Me.XylosTextBox1.Location = New System.Drawing.Point(9, 34)
        Me.XylosTextBox1.MaxLength = 32767
        Me.XylosTextBox1.MultiLine = False
        Me.XylosTextBox1.Name = "XylosTextBox1"
        Me.XylosTextBox1.ReadOnly = False
        Me.XylosTextBox1.Size = New System.Drawing.Size(479, 29)
        Me.XylosTextBox1.TabIndex = 0
        Me.XylosTextBox1.Text = "\\PATH\\"
        Me.XylosTextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.XylosTextBox1.UseSystemPasswordChar = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Segoe UI", 15.0!)
        Me.Label12.Location = New System.Drawing.Point(66, 3)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(471, 28)
        Me.Label12.TabIndex = 1
        Me.Label12.Text = "Did we miss something? Try to add your own folders."
        '
        'XylosButton1
        '
        Me.XylosButton1.Enabled = False
        Me.XylosButton1.EnabledCalc = True
        Me.XylosButton1.Location = New System.Drawing.Point(494, 34)
        Me.XylosButton1.Name = "XylosButton1"
        Me.XylosButton1.Size = New System.Drawing.Size(100, 29)
        Me.XylosButton1.TabIndex = 2
        Me.XylosButton1.Text = "Add Directory"
        '
        'ListBox2
        '
        Me.ListBox2.Enabled = False
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.ItemHeight = 15
        Me.ListBox2.Items.AddRange(New Object() {"You have not selected any scan paths for Raven Cleanup to check!"})
        Me.ListBox2.Location = New System.Drawing.Point(9, 69)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(585, 94)
        Me.ListBox2.TabIndex = 3
        '
        'MaterialCheckBox1
        '
        Me.MaterialCheckBox1.AutoSize = True
        Me.MaterialCheckBox1.Checked = True
        Me.MaterialCheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MaterialCheckBox1.Depth = 0
        Me.MaterialCheckBox1.Enabled = False
        Me.MaterialCheckBox1.Font = New System.Drawing.Font("Roboto", 10.0!)
        Me.MaterialCheckBox1.ImageIndex = 103
        Me.MaterialCheckBox1.Location = New System.Drawing.Point(11, 225)
        Me.MaterialCheckBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.MaterialCheckBox1.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.MaterialCheckBox1.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialCheckBox1.Name = "MaterialCheckBox1"
        Me.MaterialCheckBox1.Ripple = True
        Me.MaterialCheckBox1.Size = New System.Drawing.Size(115, 30)
        Me.MaterialCheckBox1.TabIndex = 4
        Me.MaterialCheckBox1.Text = "Secure Delete"
        Me.MaterialCheckBox1.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Segoe UI", 15.0!)
        Me.Label13.Location = New System.Drawing.Point(6, 166)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(83, 28)
        Me.Label13.TabIndex = 5
        Me.Label13.Text = "Settings"
        '
        'MaterialCheckBox2
        '
        Me.MaterialCheckBox2.AutoSize = True
        Me.MaterialCheckBox2.Checked = True
        Me.MaterialCheckBox2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MaterialCheckBox2.Depth = 0
        Me.MaterialCheckBox2.Enabled = False
        Me.MaterialCheckBox2.Font = New System.Drawing.Font("Roboto", 10.0!)
        Me.MaterialCheckBox2.ImageIndex = 103
        Me.MaterialCheckBox2.Location = New System.Drawing.Point(11, 250)
        Me.MaterialCheckBox2.Margin = New System.Windows.Forms.Padding(0)
        Me.MaterialCheckBox2.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.MaterialCheckBox2.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialCheckBox2.Name = "MaterialCheckBox2"
        Me.MaterialCheckBox2.Ripple = True
        Me.MaterialCheckBox2.Size = New System.Drawing.Size(143, 30)
        Me.MaterialCheckBox2.TabIndex = 6
        Me.MaterialCheckBox2.Text = "Gutman (Random)"
        Me.MaterialCheckBox2.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Label14.Location = New System.Drawing.Point(7, 206)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(101, 19)
        Me.Label14.TabIndex = 7
        Me.Label14.Text = "Delete Method"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Label15.Location = New System.Drawing.Point(173, 206)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(49, 19)
        Me.Label15.TabIndex = 8
        Me.Label15.Text = "Access"
        '
        'MaterialCheckBox3
        '
        Me.MaterialCheckBox3.AutoSize = True
        Me.MaterialCheckBox3.Depth = 0
        Me.MaterialCheckBox3.Enabled = False
        Me.MaterialCheckBox3.Font = New System.Drawing.Font("Roboto", 10.0!)
        Me.MaterialCheckBox3.ImageIndex = 103
        Me.MaterialCheckBox3.Location = New System.Drawing.Point(177, 225)
        Me.MaterialCheckBox3.Margin = New System.Windows.Forms.Padding(0)
        Me.MaterialCheckBox3.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.MaterialCheckBox3.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialCheckBox3.Name = "MaterialCheckBox3"
        Me.MaterialCheckBox3.Ripple = True
        Me.MaterialCheckBox3.Size = New System.Drawing.Size(138, 30)
        Me.MaterialCheckBox3.TabIndex = 9
        Me.MaterialCheckBox3.Text = "RAW Disk Access"
        Me.MaterialCheckBox3.UseVisualStyleBackColor = True
        '
        'MaterialCheckBox4
        '
        Me.MaterialCheckBox4.AutoSize = True
        Me.MaterialCheckBox4.Checked = True
        Me.MaterialCheckBox4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MaterialCheckBox4.Depth = 0
        Me.MaterialCheckBox4.Enabled = False
        Me.MaterialCheckBox4.Font = New System.Drawing.Font("Roboto", 10.0!)
        Me.MaterialCheckBox4.ImageIndex = 103
        Me.MaterialCheckBox4.Location = New System.Drawing.Point(426, 225)
        Me.MaterialCheckBox4.Margin = New System.Windows.Forms.Padding(0)
        Me.MaterialCheckBox4.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.MaterialCheckBox4.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialCheckBox4.Name = "MaterialCheckBox4"
        Me.MaterialCheckBox4.Ripple = True
        Me.MaterialCheckBox4.Size = New System.Drawing.Size(120, 30)
        Me.MaterialCheckBox4.TabIndex = 10
        Me.MaterialCheckBox4.Text = "Require Admin"
        Me.MaterialCheckBox4.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Label16.Location = New System.Drawing.Point(422, 206)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(66, 19)
        Me.Label16.TabIndex = 11
        Me.Label16.Text = "Privileges"
        '
        'MaterialCheckBox5
        '
        Me.MaterialCheckBox5.AutoSize = True
        Me.MaterialCheckBox5.Depth = 0
        Me.MaterialCheckBox5.Enabled = False
        Me.MaterialCheckBox5.Font = New System.Drawing.Font("Roboto", 10.0!)
        Me.MaterialCheckBox5.ImageIndex = 103
        Me.MaterialCheckBox5.Location = New System.Drawing.Point(426, 250)
        Me.MaterialCheckBox5.Margin = New System.Windows.Forms.Padding(0)
        Me.MaterialCheckBox5.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.MaterialCheckBox5.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialCheckBox5.Name = "MaterialCheckBox5"
        Me.MaterialCheckBox5.Ripple = True
        Me.MaterialCheckBox5.Size = New System.Drawing.Size(165, 30)
        Me.MaterialCheckBox5.TabIndex = 12
        Me.MaterialCheckBox5.Text = "Allow Guest Accounts"
        Me.MaterialCheckBox5.UseVisualStyleBackColor = True
        '
        'MaterialCheckBox6
        '
        Me.MaterialCheckBox6.AutoSize = True
        Me.MaterialCheckBox6.Checked = True
        Me.MaterialCheckBox6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MaterialCheckBox6.Depth = 0
        Me.MaterialCheckBox6.Enabled = False
        Me.MaterialCheckBox6.Font = New System.Drawing.Font("Roboto", 10.0!)
        Me.MaterialCheckBox6.ImageIndex = 103
        Me.MaterialCheckBox6.Location = New System.Drawing.Point(177, 250)
        Me.MaterialCheckBox6.Margin = New System.Windows.Forms.Padding(0)
        Me.MaterialCheckBox6.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.MaterialCheckBox6.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialCheckBox6.Name = "MaterialCheckBox6"
        Me.MaterialCheckBox6.Ripple = True
        Me.MaterialCheckBox6.Size = New System.Drawing.Size(237, 30)
        Me.MaterialCheckBox6.TabIndex = 13
        Me.MaterialCheckBox6.Text = "Scan on Start-up (Raven Cleanup)"
        Me.MaterialCheckBox6.UseVisualStyleBackColor = True
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(790, 353)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.XylosNotice1)
        Me.Controls.Add(Me.XylosTabControl1)
        Me.MaximizeBox = False
        Me.Name = "Form2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "          Raven Cleanup"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XylosTabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.BasicPanel2.ResumeLayout(False)
        Me.BasicPanel2.PerformLayout()
        Me.BasicPanel1.ResumeLayout(False)
        Me.BasicPanel1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents XylosTabControl1 As Raven_Cleanup.XylosTabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents MaterialRaisedButton3 As MaterialSkin.Controls.MaterialRaisedButton
    Friend WithEvents MaterialRaisedButton2 As MaterialSkin.Controls.MaterialRaisedButton
    Friend WithEvents MaterialRaisedButton1 As MaterialSkin.Controls.MaterialRaisedButton
    Friend WithEvents XylosNotice1 As Raven_Cleanup.XylosNotice
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents XylosProgressBar1 As Raven_Cleanup.XylosProgressBar
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BasicPanel1 As MaterialSkin.Controls.Panels.BasicPanel
    Friend WithEvents BasicPanel2 As MaterialSkin.Controls.Panels.BasicPanel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents MaterialCheckBox1 As MaterialSkin.Controls.MaterialCheckBox
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents XylosButton1 As Raven_Cleanup.XylosButton
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents XylosTextBox1 As Raven_Cleanup.XylosTextBox
    Friend WithEvents MaterialCheckBox6 As MaterialSkin.Controls.MaterialCheckBox
    Friend WithEvents MaterialCheckBox5 As MaterialSkin.Controls.MaterialCheckBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents MaterialCheckBox4 As MaterialSkin.Controls.MaterialCheckBox
    Friend WithEvents MaterialCheckBox3 As MaterialSkin.Controls.MaterialCheckBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents MaterialCheckBox2 As MaterialSkin.Controls.MaterialCheckBox
End Class
