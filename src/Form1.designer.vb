Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.btn_findonwebpage = New System.Windows.Forms.Button()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.backgrndchange = New System.Windows.Forms.Button()
        Me.btn_feedback = New System.Windows.Forms.Button()
        Me.btn_searchmain = New System.Windows.Forms.Button()
        Me.btn_uploadother = New System.Windows.Forms.Button()
        Me.btn_grabproducts = New System.Windows.Forms.Button()
        Me.btn_login = New System.Windows.Forms.Button()
        Me.mainpage = New System.Windows.Forms.TabControl()
        Me.tab_login = New System.Windows.Forms.TabPage()
        Me.mode = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.btn_offline = New System.Windows.Forms.Button()
        Me.btn_online = New System.Windows.Forms.Button()
        Me.modebox = New System.Windows.Forms.TextBox()
        Me.loadedimageheader = New System.Windows.Forms.Label()
        Me.imageheader = New System.Windows.Forms.RichTextBox()
        Me.youripaddress = New System.Windows.Forms.Label()
        Me.dummy = New System.Windows.Forms.Label()
        Me.btn_showcredentials = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btn_continue = New System.Windows.Forms.Button()
        Me.btn_deletedata = New System.Windows.Forms.Button()
        Me.btn_cancelchanges = New System.Windows.Forms.Button()
        Me.btn_savedata = New System.Windows.Forms.Button()
        Me.btn_loaddata = New System.Windows.Forms.Button()
        Me.txt_wordpress = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.password = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.username = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.serveraddress = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txt_demoID = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tab_prodlinks = New System.Windows.Forms.TabPage()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.select_imagesize = New System.Windows.Forms.Label()
        Me.btn_search = New System.Windows.Forms.Button()
        Me.scanend = New System.Windows.Forms.TextBox()
        Me.scanstart = New System.Windows.Forms.TextBox()
        Me.special_counter = New System.Windows.Forms.Label()
        Me.imagelink_cancel = New System.Windows.Forms.Label()
        Me.helponbuttons = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.textlink_inc_price = New System.Windows.Forms.CheckBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.btn_textformat = New System.Windows.Forms.Button()
        Me.textlink_inc_prodnum = New System.Windows.Forms.CheckBox()
        Me.chk_textnewtab = New System.Windows.Forms.CheckBox()
        Me.chk_textsametab = New System.Windows.Forms.CheckBox()
        Me.textlink_cancel = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.pic_inc_item = New System.Windows.Forms.CheckBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.pic_inc_price = New System.Windows.Forms.CheckBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.chk_imagenewtab = New System.Windows.Forms.CheckBox()
        Me.chk_imagesametab = New System.Windows.Forms.CheckBox()
        Me.btn_createimagelinks = New System.Windows.Forms.Button()
        Me.msg_proderror = New System.Windows.Forms.Label()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.btn_deleteproduct = New System.Windows.Forms.Button()
        Me.btn_resetlist = New System.Windows.Forms.Button()
        Me.btn_unhighlight = New System.Windows.Forms.Button()
        Me.btn_productadd = New System.Windows.Forms.Button()
        Me.list_products = New System.Windows.Forms.ListBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txt_prodnum = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.tab_weblinks = New System.Windows.Forms.TabPage()
        Me.web_browser = New System.Windows.Forms.WebBrowser()
        Me.web_captureproducts = New System.Windows.Forms.Button()
        Me.txt_url = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.btn_urlreset = New System.Windows.Forms.Button()
        Me.btn_url = New System.Windows.Forms.Button()
        Me.tab_upload = New System.Windows.Forms.TabPage()
        Me.wheredidfilesgo = New System.Windows.Forms.Label()
        Me.uploadhelp = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.msg_fileuploadcount = New System.Windows.Forms.Label()
        Me.msg_fixedupload = New System.Windows.Forms.Label()
        Me.chk_uploadall = New System.Windows.Forms.CheckBox()
        Me.chk_uploadmedia = New System.Windows.Forms.CheckBox()
        Me.chk_uploadpdf = New System.Windows.Forms.CheckBox()
        Me.chk_uploadimg = New System.Windows.Forms.CheckBox()
        Me.btn_uploadgo = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.upload_list = New System.Windows.Forms.ListBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.btn_uploadfilebrowser = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.tab_prefs = New System.Windows.Forms.TabPage()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.myfont = New System.Windows.Forms.TextBox()
        Me.CheckBox14 = New System.Windows.Forms.CheckBox()
        Me.CheckBox13 = New System.Windows.Forms.CheckBox()
        Me.CheckBox12 = New System.Windows.Forms.CheckBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.CheckedListBox2 = New System.Windows.Forms.CheckedListBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.CheckedListBox1 = New System.Windows.Forms.CheckedListBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.color_imagelink = New System.Windows.Forms.Label()
        Me.color_imagevisited = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.color_textlink = New System.Windows.Forms.Label()
        Me.color_visited = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.mainpage.SuspendLayout()
        Me.tab_login.SuspendLayout()
        Me.tab_prodlinks.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.tab_weblinks.SuspendLayout()
        Me.tab_upload.SuspendLayout()
        Me.tab_prefs.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label27)
        Me.SplitContainer1.Panel1.Controls.Add(Me.btn_findonwebpage)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label24)
        Me.SplitContainer1.Panel1.Controls.Add(Me.backgrndchange)
        Me.SplitContainer1.Panel1.Controls.Add(Me.btn_feedback)
        Me.SplitContainer1.Panel1.Controls.Add(Me.btn_searchmain)
        Me.SplitContainer1.Panel1.Controls.Add(Me.btn_uploadother)
        Me.SplitContainer1.Panel1.Controls.Add(Me.btn_grabproducts)
        Me.SplitContainer1.Panel1.Controls.Add(Me.btn_login)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.mainpage)
        Me.SplitContainer1.Size = New System.Drawing.Size(1236, 706)
        Me.SplitContainer1.SplitterDistance = 291
        Me.SplitContainer1.TabIndex = 0
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(21, 595)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(0, 16)
        Me.Label27.TabIndex = 10
        '
        'btn_findonwebpage
        '
        Me.btn_findonwebpage.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btn_findonwebpage.FlatAppearance.BorderSize = 0
        Me.btn_findonwebpage.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn_findonwebpage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_findonwebpage.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_findonwebpage.Location = New System.Drawing.Point(24, 145)
        Me.btn_findonwebpage.Name = "btn_findonwebpage"
        Me.btn_findonwebpage.Size = New System.Drawing.Size(222, 23)
        Me.btn_findonwebpage.TabIndex = 9
        Me.btn_findonwebpage.Text = "Grab Items from a Web page"
        Me.btn_findonwebpage.UseVisualStyleBackColor = False
        Me.btn_findonwebpage.Visible = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(118, 654)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(0, 13)
        Me.Label24.TabIndex = 8
        '
        'backgrndchange
        '
        Me.backgrndchange.BackColor = System.Drawing.Color.SteelBlue
        Me.backgrndchange.FlatAppearance.BorderSize = 0
        Me.backgrndchange.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.backgrndchange.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.backgrndchange.Location = New System.Drawing.Point(24, 631)
        Me.backgrndchange.Name = "backgrndchange"
        Me.backgrndchange.Size = New System.Drawing.Size(75, 23)
        Me.backgrndchange.TabIndex = 7
        Me.backgrndchange.Text = "Change Me"
        Me.backgrndchange.UseVisualStyleBackColor = False
        '
        'btn_feedback
        '
        Me.btn_feedback.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btn_feedback.FlatAppearance.BorderSize = 0
        Me.btn_feedback.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn_feedback.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_feedback.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_feedback.Location = New System.Drawing.Point(24, 337)
        Me.btn_feedback.Name = "btn_feedback"
        Me.btn_feedback.Size = New System.Drawing.Size(222, 23)
        Me.btn_feedback.TabIndex = 6
        Me.btn_feedback.Text = "Your Feedback"
        Me.btn_feedback.UseVisualStyleBackColor = False
        '
        'btn_searchmain
        '
        Me.btn_searchmain.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btn_searchmain.FlatAppearance.BorderSize = 0
        Me.btn_searchmain.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn_searchmain.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_searchmain.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_searchmain.Location = New System.Drawing.Point(24, 254)
        Me.btn_searchmain.Name = "btn_searchmain"
        Me.btn_searchmain.Size = New System.Drawing.Size(222, 23)
        Me.btn_searchmain.TabIndex = 3
        Me.btn_searchmain.Text = "Search the Catalog"
        Me.btn_searchmain.UseVisualStyleBackColor = False
        Me.btn_searchmain.Visible = False
        '
        'btn_uploadother
        '
        Me.btn_uploadother.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btn_uploadother.FlatAppearance.BorderSize = 0
        Me.btn_uploadother.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn_uploadother.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_uploadother.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_uploadother.Location = New System.Drawing.Point(24, 294)
        Me.btn_uploadother.Name = "btn_uploadother"
        Me.btn_uploadother.Size = New System.Drawing.Size(222, 23)
        Me.btn_uploadother.TabIndex = 2
        Me.btn_uploadother.Text = "Upload Other Files"
        Me.btn_uploadother.UseVisualStyleBackColor = False
        Me.btn_uploadother.Visible = False
        '
        'btn_grabproducts
        '
        Me.btn_grabproducts.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btn_grabproducts.FlatAppearance.BorderSize = 0
        Me.btn_grabproducts.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn_grabproducts.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_grabproducts.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_grabproducts.Location = New System.Drawing.Point(24, 106)
        Me.btn_grabproducts.Name = "btn_grabproducts"
        Me.btn_grabproducts.Size = New System.Drawing.Size(222, 23)
        Me.btn_grabproducts.TabIndex = 1
        Me.btn_grabproducts.Text = "Enter Item Numbers"
        Me.btn_grabproducts.UseVisualStyleBackColor = False
        Me.btn_grabproducts.Visible = False
        '
        'btn_login
        '
        Me.btn_login.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btn_login.FlatAppearance.BorderSize = 0
        Me.btn_login.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn_login.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_login.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_login.Location = New System.Drawing.Point(24, 60)
        Me.btn_login.Name = "btn_login"
        Me.btn_login.Size = New System.Drawing.Size(222, 23)
        Me.btn_login.TabIndex = 0
        Me.btn_login.Text = "Login"
        Me.btn_login.UseVisualStyleBackColor = False
        '
        'mainpage
        '
        Me.mainpage.Alignment = System.Windows.Forms.TabAlignment.Bottom
        Me.mainpage.Controls.Add(Me.tab_login)
        Me.mainpage.Controls.Add(Me.tab_prodlinks)
        Me.mainpage.Controls.Add(Me.tab_weblinks)
        Me.mainpage.Controls.Add(Me.tab_upload)
        Me.mainpage.Controls.Add(Me.tab_prefs)
        Me.mainpage.Location = New System.Drawing.Point(3, 12)
        Me.mainpage.Multiline = True
        Me.mainpage.Name = "mainpage"
        Me.mainpage.SelectedIndex = 0
        Me.mainpage.Size = New System.Drawing.Size(926, 682)
        Me.mainpage.TabIndex = 0
        '
        'tab_login
        '
        Me.tab_login.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tab_login.Controls.Add(Me.mode)
        Me.tab_login.Controls.Add(Me.Label26)
        Me.tab_login.Controls.Add(Me.Label25)
        Me.tab_login.Controls.Add(Me.btn_offline)
        Me.tab_login.Controls.Add(Me.btn_online)
        Me.tab_login.Controls.Add(Me.modebox)
        Me.tab_login.Controls.Add(Me.loadedimageheader)
        Me.tab_login.Controls.Add(Me.imageheader)
        Me.tab_login.Controls.Add(Me.youripaddress)
        Me.tab_login.Controls.Add(Me.dummy)
        Me.tab_login.Controls.Add(Me.btn_showcredentials)
        Me.tab_login.Controls.Add(Me.Label6)
        Me.tab_login.Controls.Add(Me.btn_continue)
        Me.tab_login.Controls.Add(Me.btn_deletedata)
        Me.tab_login.Controls.Add(Me.btn_cancelchanges)
        Me.tab_login.Controls.Add(Me.btn_savedata)
        Me.tab_login.Controls.Add(Me.btn_loaddata)
        Me.tab_login.Controls.Add(Me.txt_wordpress)
        Me.tab_login.Controls.Add(Me.Label5)
        Me.tab_login.Controls.Add(Me.password)
        Me.tab_login.Controls.Add(Me.Label4)
        Me.tab_login.Controls.Add(Me.username)
        Me.tab_login.Controls.Add(Me.Label3)
        Me.tab_login.Controls.Add(Me.serveraddress)
        Me.tab_login.Controls.Add(Me.Label2)
        Me.tab_login.Controls.Add(Me.txt_demoID)
        Me.tab_login.Controls.Add(Me.Label1)
        Me.tab_login.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tab_login.Location = New System.Drawing.Point(4, 4)
        Me.tab_login.Name = "tab_login"
        Me.tab_login.Padding = New System.Windows.Forms.Padding(3)
        Me.tab_login.Size = New System.Drawing.Size(918, 638)
        Me.tab_login.TabIndex = 0
        Me.tab_login.Text = "This is the information needed to upload files to your server.  If you have purc" & _
    "hased a license, call the help number provided in your receipt if you need assis" & _
    "tance."
        Me.tab_login.UseVisualStyleBackColor = True
        '
        'mode
        '
        Me.mode.AutoSize = True
        Me.mode.Location = New System.Drawing.Point(291, 22)
        Me.mode.Name = "mode"
        Me.mode.Size = New System.Drawing.Size(0, 16)
        Me.mode.TabIndex = 27
        Me.mode.Visible = False
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(537, 353)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(201, 48)
        Me.Label26.TabIndex = 26
        Me.Label26.Text = "Use this option to if you do not " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "have access to your FTP " & _
    "server." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(210, 353)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(206, 64)
        Me.Label25.TabIndex = 25
        Me.Label25.Text = "Use this option to connect to your " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FTP server if available.  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
    Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This is the recommended option."
        '
        'btn_offline
        '
        Me.btn_offline.BackColor = System.Drawing.Color.SteelBlue
        Me.btn_offline.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_offline.FlatAppearance.BorderSize = 0
        Me.btn_offline.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightSteelBlue
        Me.btn_offline.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_offline.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_offline.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btn_offline.Location = New System.Drawing.Point(540, 219)
        Me.btn_offline.Name = "btn_offline"
        Me.btn_offline.Size = New System.Drawing.Size(158, 87)
        Me.btn_offline.TabIndex = 24
        Me.btn_offline.Text = "Use StampGrab with no server"
        Me.btn_offline.UseVisualStyleBackColor = False
        '
        'btn_online
        '
        Me.btn_online.BackColor = System.Drawing.Color.SteelBlue
        Me.btn_online.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_online.FlatAppearance.BorderSize = 0
        Me.btn_online.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightSteelBlue
        Me.btn_online.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_online.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_online.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btn_online.Location = New System.Drawing.Point(213, 214)
        Me.btn_online.Name = "btn_online"
        Me.btn_online.Size = New System.Drawing.Size(158, 87)
        Me.btn_online.TabIndex = 23
        Me.btn_online.Text = "Use StampGrab with your FTP server"
        Me.btn_online.UseVisualStyleBackColor = False
        '
        'modebox
        '
        Me.modebox.Location = New System.Drawing.Point(62, 90)
        Me.modebox.Multiline = True
        Me.modebox.Name = "modebox"
        Me.modebox.Size = New System.Drawing.Size(781, 394)
        Me.modebox.TabIndex = 22
        '
        'loadedimageheader
        '
        Me.loadedimageheader.AutoSize = True
        Me.loadedimageheader.Location = New System.Drawing.Point(527, 336)
        Me.loadedimageheader.Name = "loadedimageheader"
        Me.loadedimageheader.Size = New System.Drawing.Size(0, 16)
        Me.loadedimageheader.TabIndex = 20
        Me.loadedimageheader.Visible = False
        '
        'imageheader
        '
        Me.imageheader.Location = New System.Drawing.Point(610, 16)
        Me.imageheader.Name = "imageheader"
        Me.imageheader.Size = New System.Drawing.Size(242, 32)
        Me.imageheader.TabIndex = 19
        Me.imageheader.Text = ""
        Me.imageheader.Visible = False
        '
        'youripaddress
        '
        Me.youripaddress.AutoSize = True
        Me.youripaddress.Location = New System.Drawing.Point(747, 585)
        Me.youripaddress.Name = "youripaddress"
        Me.youripaddress.Size = New System.Drawing.Size(105, 16)
        Me.youripaddress.TabIndex = 18
        Me.youripaddress.Text = "Your IP Address"
        Me.youripaddress.Visible = False
        '
        'dummy
        '
        Me.dummy.AutoSize = True
        Me.dummy.Location = New System.Drawing.Point(730, 32)
        Me.dummy.Name = "dummy"
        Me.dummy.Size = New System.Drawing.Size(0, 16)
        Me.dummy.TabIndex = 17
        Me.dummy.Visible = False
        '
        'btn_showcredentials
        '
        Me.btn_showcredentials.FlatAppearance.BorderSize = 0
        Me.btn_showcredentials.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_showcredentials.Image = My.Resources.Resources.search
        Me.btn_showcredentials.Location = New System.Drawing.Point(319, 315)
        Me.btn_showcredentials.Name = "btn_showcredentials"
        Me.btn_showcredentials.Size = New System.Drawing.Size(75, 35)
        Me.btn_showcredentials.TabIndex = 16
        Me.btn_showcredentials.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(58, 47)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(313, 20)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "ENTER YOUR LOGIN CREDENTIALS"
        '
        'btn_continue
        '
        Me.btn_continue.BackColor = System.Drawing.Color.SteelBlue
        Me.btn_continue.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_continue.FlatAppearance.BorderSize = 0
        Me.btn_continue.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightSteelBlue
        Me.btn_continue.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_continue.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_continue.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btn_continue.Location = New System.Drawing.Point(66, 514)
        Me.btn_continue.Name = "btn_continue"
        Me.btn_continue.Size = New System.Drawing.Size(777, 23)
        Me.btn_continue.TabIndex = 14
        Me.btn_continue.Text = "Continue"
        Me.btn_continue.UseVisualStyleBackColor = False
        '
        'btn_deletedata
        '
        Me.btn_deletedata.BackColor = System.Drawing.Color.SteelBlue
        Me.btn_deletedata.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_deletedata.FlatAppearance.BorderSize = 0
        Me.btn_deletedata.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightSteelBlue
        Me.btn_deletedata.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_deletedata.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_deletedata.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btn_deletedata.Location = New System.Drawing.Point(454, 423)
        Me.btn_deletedata.Name = "btn_deletedata"
        Me.btn_deletedata.Size = New System.Drawing.Size(139, 23)
        Me.btn_deletedata.TabIndex = 13
        Me.btn_deletedata.Text = "Delete Data"
        Me.btn_deletedata.UseVisualStyleBackColor = False
        '
        'btn_cancelchanges
        '
        Me.btn_cancelchanges.BackColor = System.Drawing.Color.SteelBlue
        Me.btn_cancelchanges.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_cancelchanges.FlatAppearance.BorderSize = 0
        Me.btn_cancelchanges.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightSteelBlue
        Me.btn_cancelchanges.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_cancelchanges.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_cancelchanges.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btn_cancelchanges.Location = New System.Drawing.Point(648, 423)
        Me.btn_cancelchanges.Name = "btn_cancelchanges"
        Me.btn_cancelchanges.Size = New System.Drawing.Size(139, 23)
        Me.btn_cancelchanges.TabIndex = 12
        Me.btn_cancelchanges.Text = "Cancel Changes"
        Me.btn_cancelchanges.UseVisualStyleBackColor = False
        '
        'btn_savedata
        '
        Me.btn_savedata.BackColor = System.Drawing.Color.SteelBlue
        Me.btn_savedata.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_savedata.FlatAppearance.BorderSize = 0
        Me.btn_savedata.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightSteelBlue
        Me.btn_savedata.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_savedata.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_savedata.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btn_savedata.Location = New System.Drawing.Point(260, 423)
        Me.btn_savedata.Name = "btn_savedata"
        Me.btn_savedata.Size = New System.Drawing.Size(139, 23)
        Me.btn_savedata.TabIndex = 11
        Me.btn_savedata.Text = "Save Data"
        Me.btn_savedata.UseVisualStyleBackColor = False
        '
        'btn_loaddata
        '
        Me.btn_loaddata.BackColor = System.Drawing.Color.SteelBlue
        Me.btn_loaddata.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_loaddata.FlatAppearance.BorderSize = 0
        Me.btn_loaddata.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightSteelBlue
        Me.btn_loaddata.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_loaddata.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_loaddata.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btn_loaddata.Location = New System.Drawing.Point(66, 423)
        Me.btn_loaddata.Name = "btn_loaddata"
        Me.btn_loaddata.Size = New System.Drawing.Size(139, 23)
        Me.btn_loaddata.TabIndex = 10
        Me.btn_loaddata.Text = "Load Data"
        Me.btn_loaddata.UseVisualStyleBackColor = False
        '
        'txt_wordpress
        '
        Me.txt_wordpress.Location = New System.Drawing.Point(319, 287)
        Me.txt_wordpress.Name = "txt_wordpress"
        Me.txt_wordpress.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txt_wordpress.Size = New System.Drawing.Size(466, 22)
        Me.txt_wordpress.TabIndex = 9
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(59, 290)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(127, 16)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Your Email Address"
        '
        'password
        '
        Me.password.Location = New System.Drawing.Point(319, 246)
        Me.password.Name = "password"
        Me.password.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.password.Size = New System.Drawing.Size(466, 22)
        Me.password.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(59, 249)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(111, 16)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Server Password"
        '
        'username
        '
        Me.username.Location = New System.Drawing.Point(319, 202)
        Me.username.Name = "username"
        Me.username.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.username.Size = New System.Drawing.Size(466, 22)
        Me.username.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(59, 205)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 16)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Server User Name"
        '
        'serveraddress
        '
        Me.serveraddress.Location = New System.Drawing.Point(319, 162)
        Me.serveraddress.Name = "serveraddress"
        Me.serveraddress.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.serveraddress.Size = New System.Drawing.Size(466, 22)
        Me.serveraddress.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(59, 165)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(159, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Server Path to Store Files"
        '
        'txt_demoID
        '
        Me.txt_demoID.Location = New System.Drawing.Point(319, 120)
        Me.txt_demoID.Name = "txt_demoID"
        Me.txt_demoID.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txt_demoID.Size = New System.Drawing.Size(187, 22)
        Me.txt_demoID.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(59, 126)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(216, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Stampin'Up! Demonstrator Number"
        '
        'tab_prodlinks
        '
        Me.tab_prodlinks.Controls.Add(Me.Button11)
        Me.tab_prodlinks.Controls.Add(Me.Label28)
        Me.tab_prodlinks.Controls.Add(Me.Button9)
        Me.tab_prodlinks.Controls.Add(Me.select_imagesize)
        Me.tab_prodlinks.Controls.Add(Me.btn_search)
        Me.tab_prodlinks.Controls.Add(Me.scanend)
        Me.tab_prodlinks.Controls.Add(Me.scanstart)
        Me.tab_prodlinks.Controls.Add(Me.special_counter)
        Me.tab_prodlinks.Controls.Add(Me.imagelink_cancel)
        Me.tab_prodlinks.Controls.Add(Me.helponbuttons)
        Me.tab_prodlinks.Controls.Add(Me.GroupBox1)
        Me.tab_prodlinks.Controls.Add(Me.textlink_cancel)
        Me.tab_prodlinks.Controls.Add(Me.Label22)
        Me.tab_prodlinks.Controls.Add(Me.Button7)
        Me.tab_prodlinks.Controls.Add(Me.Button6)
        Me.tab_prodlinks.Controls.Add(Me.GroupBox2)
        Me.tab_prodlinks.Controls.Add(Me.msg_proderror)
        Me.tab_prodlinks.Controls.Add(Me.Button10)
        Me.tab_prodlinks.Controls.Add(Me.btn_deleteproduct)
        Me.tab_prodlinks.Controls.Add(Me.btn_resetlist)
        Me.tab_prodlinks.Controls.Add(Me.btn_unhighlight)
        Me.tab_prodlinks.Controls.Add(Me.btn_productadd)
        Me.tab_prodlinks.Controls.Add(Me.list_products)
        Me.tab_prodlinks.Controls.Add(Me.Label7)
        Me.tab_prodlinks.Controls.Add(Me.txt_prodnum)
        Me.tab_prodlinks.Controls.Add(Me.Label8)
        Me.tab_prodlinks.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tab_prodlinks.Location = New System.Drawing.Point(4, 4)
        Me.tab_prodlinks.Name = "tab_prodlinks"
        Me.tab_prodlinks.Padding = New System.Windows.Forms.Padding(3)
        Me.tab_prodlinks.Size = New System.Drawing.Size(918, 638)
        Me.tab_prodlinks.TabIndex = 1
        Me.tab_prodlinks.Text = "Create links by entering product numbers"
        Me.tab_prodlinks.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.FlatAppearance.BorderSize = 0
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Image = My.Resources.Resources.arrow_down
        Me.Button11.Location = New System.Drawing.Point(438, 335)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(54, 53)
        Me.Button11.TabIndex = 67
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(435, 291)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(72, 32)
        Me.Label28.TabIndex = 66
        Me.Label28.Text = "Click and" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Order"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button9
        '
        Me.Button9.FlatAppearance.BorderSize = 0
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Image = My.Resources.Resources.arrow_up1
        Me.Button9.Location = New System.Drawing.Point(438, 223)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(54, 53)
        Me.Button9.TabIndex = 64
        Me.Button9.UseVisualStyleBackColor = True
        '
        'select_imagesize
        '
        Me.select_imagesize.AutoSize = True
        Me.select_imagesize.Location = New System.Drawing.Point(80, 559)
        Me.select_imagesize.Name = "select_imagesize"
        Me.select_imagesize.Size = New System.Drawing.Size(0, 16)
        Me.select_imagesize.TabIndex = 63
        Me.select_imagesize.Visible = False
        '
        'btn_search
        '
        Me.btn_search.BackColor = System.Drawing.Color.SteelBlue
        Me.btn_search.FlatAppearance.BorderSize = 0
        Me.btn_search.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_search.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_search.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btn_search.Location = New System.Drawing.Point(561, 133)
        Me.btn_search.Name = "btn_search"
        Me.btn_search.Size = New System.Drawing.Size(75, 23)
        Me.btn_search.TabIndex = 62
        Me.btn_search.Text = "Search"
        Me.btn_search.UseVisualStyleBackColor = False
        '
        'scanend
        '
        Me.scanend.Location = New System.Drawing.Point(255, 14)
        Me.scanend.Name = "scanend"
        Me.scanend.Size = New System.Drawing.Size(65, 22)
        Me.scanend.TabIndex = 61
        Me.scanend.Visible = False
        '
        'scanstart
        '
        Me.scanstart.Location = New System.Drawing.Point(165, 15)
        Me.scanstart.Name = "scanstart"
        Me.scanstart.Size = New System.Drawing.Size(65, 22)
        Me.scanstart.TabIndex = 60
        Me.scanstart.Visible = False
        '
        'special_counter
        '
        Me.special_counter.AutoSize = True
        Me.special_counter.Location = New System.Drawing.Point(348, 18)
        Me.special_counter.Name = "special_counter"
        Me.special_counter.Size = New System.Drawing.Size(52, 16)
        Me.special_counter.TabIndex = 59
        Me.special_counter.Text = "counter"
        Me.special_counter.Visible = False
        '
        'imagelink_cancel
        '
        Me.imagelink_cancel.AutoSize = True
        Me.imagelink_cancel.Location = New System.Drawing.Point(751, 51)
        Me.imagelink_cancel.Name = "imagelink_cancel"
        Me.imagelink_cancel.Size = New System.Drawing.Size(37, 16)
        Me.imagelink_cancel.TabIndex = 57
        Me.imagelink_cancel.Text = "false"
        Me.imagelink_cancel.Visible = False
        '
        'helponbuttons
        '
        Me.helponbuttons.AutoSize = True
        Me.helponbuttons.Location = New System.Drawing.Point(77, 524)
        Me.helponbuttons.Name = "helponbuttons"
        Me.helponbuttons.Size = New System.Drawing.Size(0, 16)
        Me.helponbuttons.TabIndex = 56
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.textlink_inc_price)
        Me.GroupBox1.Controls.Add(Me.Button8)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.btn_textformat)
        Me.GroupBox1.Controls.Add(Me.textlink_inc_prodnum)
        Me.GroupBox1.Controls.Add(Me.chk_textnewtab)
        Me.GroupBox1.Controls.Add(Me.chk_textsametab)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(573, 463)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(342, 157)
        Me.GroupBox1.TabIndex = 47
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Link to text options for all items in box"
        Me.GroupBox1.Visible = False
        '
        'textlink_inc_price
        '
        Me.textlink_inc_price.AutoSize = True
        Me.textlink_inc_price.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textlink_inc_price.Location = New System.Drawing.Point(21, 54)
        Me.textlink_inc_price.Name = "textlink_inc_price"
        Me.textlink_inc_price.Size = New System.Drawing.Size(103, 20)
        Me.textlink_inc_price.TabIndex = 52
        Me.textlink_inc_price.Text = "Include price"
        Me.textlink_inc_price.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.SteelBlue
        Me.Button8.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button8.FlatAppearance.BorderSize = 0
        Me.Button8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightSteelBlue
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button8.Location = New System.Drawing.Point(187, 134)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(155, 23)
        Me.Button8.TabIndex = 50
        Me.Button8.Text = "Create"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(37, 82)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(109, 16)
        Me.Label20.TabIndex = 51
        Me.Label20.Text = "Select text format"
        Me.Label20.Visible = False
        '
        'btn_textformat
        '
        Me.btn_textformat.FlatAppearance.BorderSize = 0
        Me.btn_textformat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_textformat.Image = My.Resources.Resources.color3
        Me.btn_textformat.Location = New System.Drawing.Point(15, 80)
        Me.btn_textformat.Name = "btn_textformat"
        Me.btn_textformat.Size = New System.Drawing.Size(24, 21)
        Me.btn_textformat.TabIndex = 50
        Me.btn_textformat.UseVisualStyleBackColor = True
        Me.btn_textformat.Visible = False
        '
        'textlink_inc_prodnum
        '
        Me.textlink_inc_prodnum.AutoSize = True
        Me.textlink_inc_prodnum.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textlink_inc_prodnum.Location = New System.Drawing.Point(21, 28)
        Me.textlink_inc_prodnum.Name = "textlink_inc_prodnum"
        Me.textlink_inc_prodnum.Size = New System.Drawing.Size(108, 20)
        Me.textlink_inc_prodnum.TabIndex = 38
        Me.textlink_inc_prodnum.Text = "Include item #"
        Me.textlink_inc_prodnum.UseVisualStyleBackColor = True
        '
        'chk_textnewtab
        '
        Me.chk_textnewtab.AutoSize = True
        Me.chk_textnewtab.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_textnewtab.Location = New System.Drawing.Point(183, 28)
        Me.chk_textnewtab.Name = "chk_textnewtab"
        Me.chk_textnewtab.Size = New System.Drawing.Size(122, 20)
        Me.chk_textnewtab.TabIndex = 29
        Me.chk_textnewtab.Text = "Open in new tab"
        Me.chk_textnewtab.UseVisualStyleBackColor = True
        '
        'chk_textsametab
        '
        Me.chk_textsametab.AutoSize = True
        Me.chk_textsametab.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_textsametab.Location = New System.Drawing.Point(183, 54)
        Me.chk_textsametab.Name = "chk_textsametab"
        Me.chk_textsametab.Size = New System.Drawing.Size(132, 20)
        Me.chk_textsametab.TabIndex = 28
        Me.chk_textsametab.Text = "Open in same tab"
        Me.chk_textsametab.UseVisualStyleBackColor = True
        '
        'textlink_cancel
        '
        Me.textlink_cancel.AutoSize = True
        Me.textlink_cancel.Location = New System.Drawing.Point(751, 21)
        Me.textlink_cancel.Name = "textlink_cancel"
        Me.textlink_cancel.Size = New System.Drawing.Size(37, 16)
        Me.textlink_cancel.TabIndex = 55
        Me.textlink_cancel.Text = "false"
        Me.textlink_cancel.Visible = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(558, 187)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(348, 224)
        Me.Label22.TabIndex = 54
        Me.Label22.Text = resources.GetString("Label22.Text")
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.SteelBlue
        Me.Button7.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button7.FlatAppearance.BorderSize = 0
        Me.Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightSteelBlue
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button7.Location = New System.Drawing.Point(561, 429)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(166, 23)
        Me.Button7.TabIndex = 53
        Me.Button7.Text = "Create ""link to image"""
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.SteelBlue
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightSteelBlue
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button6.Location = New System.Drawing.Point(733, 429)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(173, 23)
        Me.Button6.TabIndex = 51
        Me.Button6.Text = "Create ""link to text"""
        Me.Button6.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.pic_inc_item)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.pic_inc_price)
        Me.GroupBox2.Controls.Add(Me.Button4)
        Me.GroupBox2.Controls.Add(Me.chk_imagenewtab)
        Me.GroupBox2.Controls.Add(Me.chk_imagesametab)
        Me.GroupBox2.Controls.Add(Me.btn_createimagelinks)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(525, 471)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(341, 149)
        Me.GroupBox2.TabIndex = 48
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Image options for the above items"
        Me.GroupBox2.Visible = False
        '
        'pic_inc_item
        '
        Me.pic_inc_item.AutoSize = True
        Me.pic_inc_item.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pic_inc_item.Location = New System.Drawing.Point(21, 30)
        Me.pic_inc_item.Name = "pic_inc_item"
        Me.pic_inc_item.Size = New System.Drawing.Size(108, 20)
        Me.pic_inc_item.TabIndex = 50
        Me.pic_inc_item.Text = "Include item #"
        Me.pic_inc_item.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(37, 83)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(109, 16)
        Me.Label19.TabIndex = 49
        Me.Label19.Text = "Select text format"
        Me.Label19.Visible = False
        '
        'pic_inc_price
        '
        Me.pic_inc_price.AutoSize = True
        Me.pic_inc_price.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pic_inc_price.Location = New System.Drawing.Point(20, 56)
        Me.pic_inc_price.Name = "pic_inc_price"
        Me.pic_inc_price.Size = New System.Drawing.Size(103, 20)
        Me.pic_inc_price.TabIndex = 42
        Me.pic_inc_price.Text = "Include price"
        Me.pic_inc_price.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Image = My.Resources.Resources.color3
        Me.Button4.Location = New System.Drawing.Point(15, 81)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(24, 21)
        Me.Button4.TabIndex = 45
        Me.Button4.UseVisualStyleBackColor = True
        Me.Button4.Visible = False
        '
        'chk_imagenewtab
        '
        Me.chk_imagenewtab.AutoSize = True
        Me.chk_imagenewtab.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_imagenewtab.Location = New System.Drawing.Point(186, 30)
        Me.chk_imagenewtab.Name = "chk_imagenewtab"
        Me.chk_imagenewtab.Size = New System.Drawing.Size(122, 20)
        Me.chk_imagenewtab.TabIndex = 26
        Me.chk_imagenewtab.Text = "Open in new tab"
        Me.chk_imagenewtab.UseVisualStyleBackColor = True
        '
        'chk_imagesametab
        '
        Me.chk_imagesametab.AutoSize = True
        Me.chk_imagesametab.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_imagesametab.Location = New System.Drawing.Point(186, 56)
        Me.chk_imagesametab.Name = "chk_imagesametab"
        Me.chk_imagesametab.Size = New System.Drawing.Size(132, 20)
        Me.chk_imagesametab.TabIndex = 25
        Me.chk_imagesametab.Text = "Open in same tab"
        Me.chk_imagesametab.UseVisualStyleBackColor = True
        '
        'btn_createimagelinks
        '
        Me.btn_createimagelinks.BackColor = System.Drawing.Color.SteelBlue
        Me.btn_createimagelinks.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_createimagelinks.FlatAppearance.BorderSize = 0
        Me.btn_createimagelinks.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightSteelBlue
        Me.btn_createimagelinks.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_createimagelinks.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_createimagelinks.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btn_createimagelinks.Location = New System.Drawing.Point(186, 124)
        Me.btn_createimagelinks.Name = "btn_createimagelinks"
        Me.btn_createimagelinks.Size = New System.Drawing.Size(155, 23)
        Me.btn_createimagelinks.TabIndex = 22
        Me.btn_createimagelinks.Text = "Create"
        Me.btn_createimagelinks.UseVisualStyleBackColor = False
        '
        'msg_proderror
        '
        Me.msg_proderror.AutoSize = True
        Me.msg_proderror.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.msg_proderror.ForeColor = System.Drawing.Color.Red
        Me.msg_proderror.Location = New System.Drawing.Point(151, 527)
        Me.msg_proderror.Name = "msg_proderror"
        Me.msg_proderror.Size = New System.Drawing.Size(0, 20)
        Me.msg_proderror.TabIndex = 40
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.Gainsboro
        Me.Button10.FlatAppearance.BorderSize = 0
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Image = My.Resources.Resources.forward
        Me.Button10.Location = New System.Drawing.Point(70, 14)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(75, 23)
        Me.Button10.TabIndex = 58
        Me.Button10.Text = "Special"
        Me.Button10.UseVisualStyleBackColor = False
        Me.Button10.Visible = False
        '
        'btn_deleteproduct
        '
        Me.btn_deleteproduct.FlatAppearance.BorderSize = 0
        Me.btn_deleteproduct.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_deleteproduct.Image = My.Resources.Resources.delete
        Me.btn_deleteproduct.Location = New System.Drawing.Point(46, 461)
        Me.btn_deleteproduct.Name = "btn_deleteproduct"
        Me.btn_deleteproduct.Size = New System.Drawing.Size(75, 42)
        Me.btn_deleteproduct.TabIndex = 41
        Me.btn_deleteproduct.Tag = ""
        Me.btn_deleteproduct.UseVisualStyleBackColor = True
        '
        'btn_resetlist
        '
        Me.btn_resetlist.FlatAppearance.BorderSize = 0
        Me.btn_resetlist.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_resetlist.Image = My.Resources.Resources.arrow_refresh
        Me.btn_resetlist.Location = New System.Drawing.Point(197, 461)
        Me.btn_resetlist.Name = "btn_resetlist"
        Me.btn_resetlist.Size = New System.Drawing.Size(75, 42)
        Me.btn_resetlist.TabIndex = 37
        Me.btn_resetlist.UseVisualStyleBackColor = True
        '
        'btn_unhighlight
        '
        Me.btn_unhighlight.FlatAppearance.BorderSize = 0
        Me.btn_unhighlight.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_unhighlight.Image = CType(resources.GetObject("btn_unhighlight.Image"), System.Drawing.Image)
        Me.btn_unhighlight.Location = New System.Drawing.Point(127, 461)
        Me.btn_unhighlight.Name = "btn_unhighlight"
        Me.btn_unhighlight.Size = New System.Drawing.Size(75, 42)
        Me.btn_unhighlight.TabIndex = 36
        Me.btn_unhighlight.UseVisualStyleBackColor = True
        '
        'btn_productadd
        '
        Me.btn_productadd.BackColor = System.Drawing.Color.Gainsboro
        Me.btn_productadd.FlatAppearance.BorderSize = 0
        Me.btn_productadd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_productadd.Image = My.Resources.Resources.forward
        Me.btn_productadd.Location = New System.Drawing.Point(417, 133)
        Me.btn_productadd.Name = "btn_productadd"
        Me.btn_productadd.Size = New System.Drawing.Size(75, 23)
        Me.btn_productadd.TabIndex = 35
        Me.btn_productadd.UseVisualStyleBackColor = False
        '
        'list_products
        '
        Me.list_products.FormattingEnabled = True
        Me.list_products.ItemHeight = 16
        Me.list_products.Location = New System.Drawing.Point(70, 187)
        Me.list_products.Name = "list_products"
        Me.list_products.Size = New System.Drawing.Size(346, 244)
        Me.list_products.TabIndex = 20
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(66, 57)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(280, 20)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = "ENTERING THE ITEM NUMBERS"
        '
        'txt_prodnum
        '
        Me.txt_prodnum.Location = New System.Drawing.Point(212, 136)
        Me.txt_prodnum.Name = "txt_prodnum"
        Me.txt_prodnum.Size = New System.Drawing.Size(187, 22)
        Me.txt_prodnum.TabIndex = 17
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(67, 136)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(84, 16)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "Item Number"
        '
        'tab_weblinks
        '
        Me.tab_weblinks.Controls.Add(Me.web_browser)
        Me.tab_weblinks.Controls.Add(Me.web_captureproducts)
        Me.tab_weblinks.Controls.Add(Me.txt_url)
        Me.tab_weblinks.Controls.Add(Me.Label9)
        Me.tab_weblinks.Controls.Add(Me.Label10)
        Me.tab_weblinks.Controls.Add(Me.btn_urlreset)
        Me.tab_weblinks.Controls.Add(Me.btn_url)
        Me.tab_weblinks.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tab_weblinks.Location = New System.Drawing.Point(4, 4)
        Me.tab_weblinks.Name = "tab_weblinks"
        Me.tab_weblinks.Size = New System.Drawing.Size(918, 638)
        Me.tab_weblinks.TabIndex = 2
        Me.tab_weblinks.Text = "Find products on a webpage and create links"
        Me.tab_weblinks.UseVisualStyleBackColor = True
        '
        'web_browser
        '
        Me.web_browser.Location = New System.Drawing.Point(12, 67)
        Me.web_browser.MinimumSize = New System.Drawing.Size(20, 20)
        Me.web_browser.Name = "web_browser"
        Me.web_browser.ScriptErrorsSuppressed = True
        Me.web_browser.Size = New System.Drawing.Size(899, 518)
        Me.web_browser.TabIndex = 4
        '
        'web_captureproducts
        '
        Me.web_captureproducts.BackColor = System.Drawing.Color.SteelBlue
        Me.web_captureproducts.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.web_captureproducts.FlatAppearance.BorderSize = 0
        Me.web_captureproducts.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightSteelBlue
        Me.web_captureproducts.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.web_captureproducts.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.web_captureproducts.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.web_captureproducts.Location = New System.Drawing.Point(379, 603)
        Me.web_captureproducts.Name = "web_captureproducts"
        Me.web_captureproducts.Size = New System.Drawing.Size(139, 23)
        Me.web_captureproducts.TabIndex = 11
        Me.web_captureproducts.Text = "Capture Products"
        Me.web_captureproducts.UseVisualStyleBackColor = False
        '
        'txt_url
        '
        Me.txt_url.Location = New System.Drawing.Point(160, 23)
        Me.txt_url.Name = "txt_url"
        Me.txt_url.Size = New System.Drawing.Size(443, 22)
        Me.txt_url.TabIndex = 1
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(32, 26)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(92, 16)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Enter address"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(315, 274)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(288, 16)
        Me.Label10.TabIndex = 12
        Me.Label10.Text = "Identifying the products on the page selected ... "
        '
        'btn_urlreset
        '
        Me.btn_urlreset.FlatAppearance.BorderSize = 0
        Me.btn_urlreset.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_urlreset.Image = My.Resources.Resources.arrow_refresh_small
        Me.btn_urlreset.Location = New System.Drawing.Point(698, 22)
        Me.btn_urlreset.Name = "btn_urlreset"
        Me.btn_urlreset.Size = New System.Drawing.Size(42, 23)
        Me.btn_urlreset.TabIndex = 3
        Me.btn_urlreset.UseVisualStyleBackColor = True
        '
        'btn_url
        '
        Me.btn_url.FlatAppearance.BorderSize = 0
        Me.btn_url.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_url.Image = My.Resources.Resources.forward
        Me.btn_url.Location = New System.Drawing.Point(628, 22)
        Me.btn_url.Name = "btn_url"
        Me.btn_url.Size = New System.Drawing.Size(75, 23)
        Me.btn_url.TabIndex = 2
        Me.btn_url.UseVisualStyleBackColor = True
        '
        'tab_upload
        '
        Me.tab_upload.Controls.Add(Me.wheredidfilesgo)
        Me.tab_upload.Controls.Add(Me.uploadhelp)
        Me.tab_upload.Controls.Add(Me.Label23)
        Me.tab_upload.Controls.Add(Me.msg_fileuploadcount)
        Me.tab_upload.Controls.Add(Me.msg_fixedupload)
        Me.tab_upload.Controls.Add(Me.chk_uploadall)
        Me.tab_upload.Controls.Add(Me.chk_uploadmedia)
        Me.tab_upload.Controls.Add(Me.chk_uploadpdf)
        Me.tab_upload.Controls.Add(Me.chk_uploadimg)
        Me.tab_upload.Controls.Add(Me.btn_uploadgo)
        Me.tab_upload.Controls.Add(Me.Button3)
        Me.tab_upload.Controls.Add(Me.Button2)
        Me.tab_upload.Controls.Add(Me.upload_list)
        Me.tab_upload.Controls.Add(Me.Button1)
        Me.tab_upload.Controls.Add(Me.btn_uploadfilebrowser)
        Me.tab_upload.Controls.Add(Me.Label11)
        Me.tab_upload.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tab_upload.Location = New System.Drawing.Point(4, 4)
        Me.tab_upload.Name = "tab_upload"
        Me.tab_upload.Size = New System.Drawing.Size(918, 638)
        Me.tab_upload.TabIndex = 3
        Me.tab_upload.Text = "Upload other files to your server"
        Me.tab_upload.UseVisualStyleBackColor = True
        '
        'wheredidfilesgo
        '
        Me.wheredidfilesgo.AutoSize = True
        Me.wheredidfilesgo.Location = New System.Drawing.Point(519, 522)
        Me.wheredidfilesgo.Name = "wheredidfilesgo"
        Me.wheredidfilesgo.Size = New System.Drawing.Size(0, 16)
        Me.wheredidfilesgo.TabIndex = 53
        '
        'uploadhelp
        '
        Me.uploadhelp.AutoSize = True
        Me.uploadhelp.Location = New System.Drawing.Point(119, 533)
        Me.uploadhelp.Name = "uploadhelp"
        Me.uploadhelp.Size = New System.Drawing.Size(0, 16)
        Me.uploadhelp.TabIndex = 52
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label23.Location = New System.Drawing.Point(516, 489)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(261, 16)
        Me.Label23.TabIndex = 51
        Me.Label23.Text = "Where did the files go on the server?"
        '
        'msg_fileuploadcount
        '
        Me.msg_fileuploadcount.AutoSize = True
        Me.msg_fileuploadcount.Location = New System.Drawing.Point(567, 215)
        Me.msg_fileuploadcount.Name = "msg_fileuploadcount"
        Me.msg_fileuploadcount.Size = New System.Drawing.Size(0, 16)
        Me.msg_fileuploadcount.TabIndex = 50
        Me.msg_fileuploadcount.Visible = False
        '
        'msg_fixedupload
        '
        Me.msg_fixedupload.AutoSize = True
        Me.msg_fixedupload.Location = New System.Drawing.Point(567, 195)
        Me.msg_fixedupload.Name = "msg_fixedupload"
        Me.msg_fixedupload.Size = New System.Drawing.Size(91, 16)
        Me.msg_fixedupload.TabIndex = 49
        Me.msg_fixedupload.Text = "Upload status"
        Me.msg_fixedupload.Visible = False
        '
        'chk_uploadall
        '
        Me.chk_uploadall.AutoSize = True
        Me.chk_uploadall.Checked = True
        Me.chk_uploadall.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_uploadall.Location = New System.Drawing.Point(421, 215)
        Me.chk_uploadall.Name = "chk_uploadall"
        Me.chk_uploadall.Size = New System.Drawing.Size(42, 20)
        Me.chk_uploadall.TabIndex = 47
        Me.chk_uploadall.Text = "All"
        Me.chk_uploadall.UseVisualStyleBackColor = True
        '
        'chk_uploadmedia
        '
        Me.chk_uploadmedia.AutoSize = True
        Me.chk_uploadmedia.Location = New System.Drawing.Point(421, 189)
        Me.chk_uploadmedia.Name = "chk_uploadmedia"
        Me.chk_uploadmedia.Size = New System.Drawing.Size(65, 20)
        Me.chk_uploadmedia.TabIndex = 46
        Me.chk_uploadmedia.Text = "Media"
        Me.chk_uploadmedia.UseVisualStyleBackColor = True
        '
        'chk_uploadpdf
        '
        Me.chk_uploadpdf.AutoSize = True
        Me.chk_uploadpdf.Location = New System.Drawing.Point(329, 215)
        Me.chk_uploadpdf.Name = "chk_uploadpdf"
        Me.chk_uploadpdf.Size = New System.Drawing.Size(54, 20)
        Me.chk_uploadpdf.TabIndex = 45
        Me.chk_uploadpdf.Text = "PDF"
        Me.chk_uploadpdf.UseVisualStyleBackColor = True
        '
        'chk_uploadimg
        '
        Me.chk_uploadimg.AutoSize = True
        Me.chk_uploadimg.Location = New System.Drawing.Point(329, 189)
        Me.chk_uploadimg.Name = "chk_uploadimg"
        Me.chk_uploadimg.Size = New System.Drawing.Size(72, 20)
        Me.chk_uploadimg.TabIndex = 44
        Me.chk_uploadimg.Text = "Images"
        Me.chk_uploadimg.UseVisualStyleBackColor = True
        '
        'btn_uploadgo
        '
        Me.btn_uploadgo.BackColor = System.Drawing.Color.SteelBlue
        Me.btn_uploadgo.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_uploadgo.FlatAppearance.BorderSize = 0
        Me.btn_uploadgo.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightSteelBlue
        Me.btn_uploadgo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_uploadgo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_uploadgo.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btn_uploadgo.Location = New System.Drawing.Point(567, 143)
        Me.btn_uploadgo.Name = "btn_uploadgo"
        Me.btn_uploadgo.Size = New System.Drawing.Size(190, 23)
        Me.btn_uploadgo.TabIndex = 25
        Me.btn_uploadgo.Text = "Send files to server"
        Me.btn_uploadgo.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Image = My.Resources.Resources.arrow_refresh
        Me.Button3.Location = New System.Drawing.Point(185, 476)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 42)
        Me.Button3.TabIndex = 48
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Image = My.Resources.Resources.delete
        Me.Button2.Location = New System.Drawing.Point(91, 476)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 42)
        Me.Button2.TabIndex = 43
        Me.Button2.UseVisualStyleBackColor = True
        '
        'upload_list
        '
        Me.upload_list.FormattingEnabled = True
        Me.upload_list.ItemHeight = 16
        Me.upload_list.Location = New System.Drawing.Point(91, 256)
        Me.upload_list.Name = "upload_list"
        Me.upload_list.Size = New System.Drawing.Size(727, 196)
        Me.upload_list.TabIndex = 24
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.SteelBlue
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightSteelBlue
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button1.Location = New System.Drawing.Point(329, 143)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(190, 23)
        Me.Button1.TabIndex = 23
        Me.Button1.Text = "Select folder contents"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'btn_uploadfilebrowser
        '
        Me.btn_uploadfilebrowser.BackColor = System.Drawing.Color.SteelBlue
        Me.btn_uploadfilebrowser.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_uploadfilebrowser.FlatAppearance.BorderSize = 0
        Me.btn_uploadfilebrowser.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightSteelBlue
        Me.btn_uploadfilebrowser.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_uploadfilebrowser.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_uploadfilebrowser.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btn_uploadfilebrowser.Location = New System.Drawing.Point(91, 143)
        Me.btn_uploadfilebrowser.Name = "btn_uploadfilebrowser"
        Me.btn_uploadfilebrowser.Size = New System.Drawing.Size(190, 23)
        Me.btn_uploadfilebrowser.TabIndex = 22
        Me.btn_uploadfilebrowser.Text = "Select files"
        Me.btn_uploadfilebrowser.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(87, 66)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(366, 20)
        Me.Label11.TabIndex = 19
        Me.Label11.Text = "UPLOAD OTHER FILES TO YOUR SERVER"
        '
        'tab_prefs
        '
        Me.tab_prefs.Controls.Add(Me.Label21)
        Me.tab_prefs.Controls.Add(Me.myfont)
        Me.tab_prefs.Controls.Add(Me.CheckBox14)
        Me.tab_prefs.Controls.Add(Me.CheckBox13)
        Me.tab_prefs.Controls.Add(Me.CheckBox12)
        Me.tab_prefs.Controls.Add(Me.Label18)
        Me.tab_prefs.Controls.Add(Me.CheckBox5)
        Me.tab_prefs.Controls.Add(Me.CheckBox6)
        Me.tab_prefs.Controls.Add(Me.CheckBox3)
        Me.tab_prefs.Controls.Add(Me.CheckBox2)
        Me.tab_prefs.Controls.Add(Me.Label17)
        Me.tab_prefs.Controls.Add(Me.CheckedListBox2)
        Me.tab_prefs.Controls.Add(Me.Label16)
        Me.tab_prefs.Controls.Add(Me.CheckedListBox1)
        Me.tab_prefs.Controls.Add(Me.Label14)
        Me.tab_prefs.Controls.Add(Me.Label13)
        Me.tab_prefs.Controls.Add(Me.color_imagelink)
        Me.tab_prefs.Controls.Add(Me.color_imagevisited)
        Me.tab_prefs.Controls.Add(Me.Label15)
        Me.tab_prefs.Controls.Add(Me.color_textlink)
        Me.tab_prefs.Controls.Add(Me.color_visited)
        Me.tab_prefs.Controls.Add(Me.Button5)
        Me.tab_prefs.Controls.Add(Me.Label12)
        Me.tab_prefs.Location = New System.Drawing.Point(4, 4)
        Me.tab_prefs.Name = "tab_prefs"
        Me.tab_prefs.Size = New System.Drawing.Size(918, 638)
        Me.tab_prefs.TabIndex = 5
        Me.tab_prefs.Text = "Your personal preferences "
        Me.tab_prefs.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(610, 174)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(45, 13)
        Me.Label21.TabIndex = 38
        Me.Label21.Text = "Label21"
        '
        'myfont
        '
        Me.myfont.Location = New System.Drawing.Point(610, 123)
        Me.myfont.Name = "myfont"
        Me.myfont.Size = New System.Drawing.Size(100, 20)
        Me.myfont.TabIndex = 37
        '
        'CheckBox14
        '
        Me.CheckBox14.AutoSize = True
        Me.CheckBox14.Location = New System.Drawing.Point(358, 377)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(70, 17)
        Me.CheckBox14.TabIndex = 36
        Me.CheckBox14.Text = "Font Size"
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'CheckBox13
        '
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.Location = New System.Drawing.Point(358, 352)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(78, 17)
        Me.CheckBox13.TabIndex = 35
        Me.CheckBox13.Text = "Font Name"
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'CheckBox12
        '
        Me.CheckBox12.AutoSize = True
        Me.CheckBox12.Location = New System.Drawing.Point(358, 329)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(47, 17)
        Me.CheckBox12.TabIndex = 34
        Me.CheckBox12.Text = "Bold"
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(355, 295)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(59, 16)
        Me.Label18.TabIndex = 33
        Me.Label18.Text = "FONTS"
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Location = New System.Drawing.Point(72, 398)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(152, 17)
        Me.CheckBox5.TabIndex = 32
        Me.CheckBox5.Text = "Show Savings Percentage"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Location = New System.Drawing.Point(72, 375)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(94, 17)
        Me.CheckBox6.TabIndex = 31
        Me.CheckBox6.Text = "Show Savings"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(72, 352)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(109, 17)
        Me.CheckBox3.TabIndex = 30
        Me.CheckBox3.Text = "Show Sales Price"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(72, 329)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(118, 17)
        Me.CheckBox2.TabIndex = 29
        Me.CheckBox2.Text = "Show Original Price"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(69, 295)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(136, 16)
        Me.Label17.TabIndex = 28
        Me.Label17.Text = "FOR IMAGE LINKS"
        '
        'CheckedListBox2
        '
        Me.CheckedListBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CheckedListBox2.FormattingEnabled = True
        Me.CheckedListBox2.Items.AddRange(New Object() {"New Tab", "Same Tab"})
        Me.CheckedListBox2.Location = New System.Drawing.Point(239, 234)
        Me.CheckedListBox2.MultiColumn = True
        Me.CheckedListBox2.Name = "CheckedListBox2"
        Me.CheckedListBox2.Size = New System.Drawing.Size(259, 15)
        Me.CheckedListBox2.TabIndex = 27
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(69, 234)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(148, 16)
        Me.Label16.TabIndex = 26
        Me.Label16.Text = "Open image links in:"
        '
        'CheckedListBox1
        '
        Me.CheckedListBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CheckedListBox1.FormattingEnabled = True
        Me.CheckedListBox1.Items.AddRange(New Object() {"New Tab", "Same Tab"})
        Me.CheckedListBox1.Location = New System.Drawing.Point(239, 198)
        Me.CheckedListBox1.MultiColumn = True
        Me.CheckedListBox1.Name = "CheckedListBox1"
        Me.CheckedListBox1.Size = New System.Drawing.Size(259, 15)
        Me.CheckedListBox1.TabIndex = 25
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(69, 198)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(129, 16)
        Me.Label14.TabIndex = 24
        Me.Label14.Text = "Open text links in:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(69, 158)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(134, 16)
        Me.Label13.TabIndex = 23
        Me.Label13.Text = "Image link colours"
        '
        'color_imagelink
        '
        Me.color_imagelink.AutoSize = True
        Me.color_imagelink.BackColor = System.Drawing.Color.Black
        Me.color_imagelink.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.color_imagelink.Location = New System.Drawing.Point(236, 160)
        Me.color_imagelink.Name = "color_imagelink"
        Me.color_imagelink.Size = New System.Drawing.Size(43, 13)
        Me.color_imagelink.TabIndex = 22
        Me.color_imagelink.Text = "  LINK  "
        '
        'color_imagevisited
        '
        Me.color_imagevisited.AutoSize = True
        Me.color_imagevisited.BackColor = System.Drawing.Color.Black
        Me.color_imagevisited.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.color_imagevisited.Location = New System.Drawing.Point(355, 161)
        Me.color_imagevisited.Name = "color_imagevisited"
        Me.color_imagevisited.Size = New System.Drawing.Size(49, 13)
        Me.color_imagevisited.TabIndex = 21
        Me.color_imagevisited.Text = "VISITED"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(69, 123)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(121, 16)
        Me.Label15.TabIndex = 20
        Me.Label15.Text = "Text link colours"
        '
        'color_textlink
        '
        Me.color_textlink.AutoSize = True
        Me.color_textlink.BackColor = System.Drawing.Color.Black
        Me.color_textlink.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.color_textlink.Location = New System.Drawing.Point(236, 126)
        Me.color_textlink.Name = "color_textlink"
        Me.color_textlink.Size = New System.Drawing.Size(43, 13)
        Me.color_textlink.TabIndex = 19
        Me.color_textlink.Text = "  LINK  "
        '
        'color_visited
        '
        Me.color_visited.AutoSize = True
        Me.color_visited.BackColor = System.Drawing.Color.Black
        Me.color_visited.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.color_visited.Location = New System.Drawing.Point(355, 126)
        Me.color_visited.Name = "color_visited"
        Me.color_visited.Size = New System.Drawing.Size(49, 13)
        Me.color_visited.TabIndex = 18
        Me.color_visited.Text = "VISITED"
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.SteelBlue
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightSteelBlue
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button5.Location = New System.Drawing.Point(72, 476)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(760, 23)
        Me.Button5.TabIndex = 17
        Me.Button5.Text = "Save Preferences"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(68, 64)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(297, 20)
        Me.Label12.TabIndex = 16
        Me.Label12.Text = "YOUR PERSONAL PREFERENCES"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1236, 706)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "StampGrab 3.51"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.mainpage.ResumeLayout(False)
        Me.tab_login.ResumeLayout(False)
        Me.tab_login.PerformLayout()
        Me.tab_prodlinks.ResumeLayout(False)
        Me.tab_prodlinks.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.tab_weblinks.ResumeLayout(False)
        Me.tab_weblinks.PerformLayout()
        Me.tab_upload.ResumeLayout(False)
        Me.tab_upload.PerformLayout()
        Me.tab_prefs.ResumeLayout(False)
        Me.tab_prefs.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
