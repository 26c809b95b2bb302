<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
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
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.sekmeno = New System.Windows.Forms.Label()
        Me.sekmetimer = New System.Windows.Forms.Timer(Me.components)
        Me.Label9 = New System.Windows.Forms.Label()
        Me.dilno = New System.Windows.Forms.Label()
        Me.diltimer = New System.Windows.Forms.Timer(Me.components)
        Me.first = New System.Windows.Forms.Timer(Me.components)
        Me.ServerNumberLabel = New System.Windows.Forms.Label()
        Me.ServerPluginLabel = New System.Windows.Forms.Label()
        Me.ServerUrlLabel = New System.Windows.Forms.Label()
        Me.ServerNameLabel = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.tooltip = New System.Windows.Forms.Label()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.sekme1icon = New System.Windows.Forms.PictureBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.title = New System.Windows.Forms.Label()
        Me.exitbutton = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.sekme4 = New System.Windows.Forms.Panel()
        Me.show_ip_label = New System.Windows.Forms.Label()
        Me.checkbox_show_ip = New System.Windows.Forms.PictureBox()
        Me.options_label = New System.Windows.Forms.Label()
        Me.bayrak_eg = New System.Windows.Forms.PictureBox()
        Me.bayrak_fr = New System.Windows.Forms.PictureBox()
        Me.bayrak_es = New System.Windows.Forms.PictureBox()
        Me.bayrak_ro = New System.Windows.Forms.PictureBox()
        Me.bayrak_bg = New System.Windows.Forms.PictureBox()
        Me.bayrak_br = New System.Windows.Forms.PictureBox()
        Me.bayrak_de = New System.Windows.Forms.PictureBox()
        Me.bayrak_ru = New System.Windows.Forms.PictureBox()
        Me.bayrak_tr = New System.Windows.Forms.PictureBox()
        Me.bayrak_en = New System.Windows.Forms.PictureBox()
        Me.language = New System.Windows.Forms.Label()
        Me.languagelabel = New System.Windows.Forms.Label()
        Me.sekme3 = New System.Windows.Forms.Panel()
        Me.thankslabel = New System.Windows.Forms.Label()
        Me.changelog_content = New System.Windows.Forms.Label()
        Me.changelog_title = New System.Windows.Forms.Label()
        Me.sekme4icon = New System.Windows.Forms.PictureBox()
        Me.sekme2 = New System.Windows.Forms.Panel()
        Me.pagination3 = New System.Windows.Forms.Label()
        Me.Game8Panel = New System.Windows.Forms.Panel()
        Me.tfm8domain = New System.Windows.Forms.Label()
        Me.tfm8name = New System.Windows.Forms.Label()
        Me.tfm8image = New System.Windows.Forms.PictureBox()
        Me.Game7Panel = New System.Windows.Forms.Panel()
        Me.tfm7domain = New System.Windows.Forms.Label()
        Me.tfm7name = New System.Windows.Forms.Label()
        Me.tfm7image = New System.Windows.Forms.PictureBox()
        Me.Game3Panel = New System.Windows.Forms.Panel()
        Me.tfm3domain = New System.Windows.Forms.Label()
        Me.tfm3name = New System.Windows.Forms.Label()
        Me.tfm3image = New System.Windows.Forms.PictureBox()
        Me.Game5Panel = New System.Windows.Forms.Panel()
        Me.tfm5domain = New System.Windows.Forms.Label()
        Me.tfm5name = New System.Windows.Forms.Label()
        Me.tfm5image = New System.Windows.Forms.PictureBox()
        Me.Game6Panel = New System.Windows.Forms.Panel()
        Me.tfm6domain = New System.Windows.Forms.Label()
        Me.tfm6name = New System.Windows.Forms.Label()
        Me.tfm6image = New System.Windows.Forms.PictureBox()
        Me.Game4Panel = New System.Windows.Forms.Panel()
        Me.tfm4domain = New System.Windows.Forms.Label()
        Me.tfm4name = New System.Windows.Forms.Label()
        Me.tfm4image = New System.Windows.Forms.PictureBox()
        Me.Game2Panel = New System.Windows.Forms.Panel()
        Me.tfm2domain = New System.Windows.Forms.Label()
        Me.tfm2name = New System.Windows.Forms.Label()
        Me.tfm2image = New System.Windows.Forms.PictureBox()
        Me.Game1Panel = New System.Windows.Forms.Panel()
        Me.tfm1domain = New System.Windows.Forms.Label()
        Me.tfm1name = New System.Windows.Forms.Label()
        Me.tfm1image = New System.Windows.Forms.PictureBox()
        Me.pagination2 = New System.Windows.Forms.Label()
        Me.pagination1 = New System.Windows.Forms.Label()
        Me.playlabel = New System.Windows.Forms.Label()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.sekme1 = New System.Windows.Forms.Panel()
        Me.version_label = New System.Windows.Forms.Label()
        Me.button_yt_fenravan = New System.Windows.Forms.PictureBox()
        Me.button_yt_quavavex = New System.Windows.Forms.PictureBox()
        Me.button_web_quavavex = New System.Windows.Forms.PictureBox()
        Me.button_dc = New System.Windows.Forms.PictureBox()
        Me.welcomelabel = New System.Windows.Forms.Label()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.sekme3icon = New System.Windows.Forms.PictureBox()
        Me.sekme2icon = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sekme1icon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.exitbutton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.sekme4.SuspendLayout()
        CType(Me.checkbox_show_ip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bayrak_eg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bayrak_fr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bayrak_es, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bayrak_ro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bayrak_bg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bayrak_br, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bayrak_de, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bayrak_ru, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bayrak_tr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bayrak_en, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.sekme3.SuspendLayout()
        CType(Me.sekme4icon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.sekme2.SuspendLayout()
        Me.Game8Panel.SuspendLayout()
        CType(Me.tfm8image, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Game7Panel.SuspendLayout()
        CType(Me.tfm7image, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Game3Panel.SuspendLayout()
        CType(Me.tfm3image, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Game5Panel.SuspendLayout()
        CType(Me.tfm5image, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Game6Panel.SuspendLayout()
        CType(Me.tfm6image, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Game4Panel.SuspendLayout()
        CType(Me.tfm4image, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Game2Panel.SuspendLayout()
        CType(Me.tfm2image, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Game1Panel.SuspendLayout()
        CType(Me.tfm1image, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.sekme1.SuspendLayout()
        CType(Me.button_yt_fenravan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.button_yt_quavavex, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.button_web_quavavex, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.button_dc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sekme3icon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sekme2icon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(999, 220)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 13)
        Me.Label1.TabIndex = 25
        Me.Label1.Text = "sekmeno:"
        Me.Label1.Visible = False
        '
        'sekmeno
        '
        Me.sekmeno.AutoSize = True
        Me.sekmeno.Location = New System.Drawing.Point(1058, 220)
        Me.sekmeno.Name = "sekmeno"
        Me.sekmeno.Size = New System.Drawing.Size(13, 13)
        Me.sekmeno.TabIndex = 24
        Me.sekmeno.Text = "1"
        Me.sekmeno.Visible = False
        '
        'sekmetimer
        '
        Me.sekmetimer.Interval = 1
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(1016, 238)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(32, 13)
        Me.Label9.TabIndex = 29
        Me.Label9.Text = "dilno:"
        Me.Label9.Visible = False
        '
        'dilno
        '
        Me.dilno.AutoSize = True
        Me.dilno.Location = New System.Drawing.Point(1058, 238)
        Me.dilno.Name = "dilno"
        Me.dilno.Size = New System.Drawing.Size(19, 13)
        Me.dilno.TabIndex = 28
        Me.dilno.Text = "gg"
        Me.dilno.Visible = False
        '
        'diltimer
        '
        Me.diltimer.Interval = 1
        '
        'first
        '
        Me.first.Interval = 1
        '
        'ServerNumberLabel
        '
        Me.ServerNumberLabel.AutoSize = True
        Me.ServerNumberLabel.Location = New System.Drawing.Point(381, 696)
        Me.ServerNumberLabel.Name = "ServerNumberLabel"
        Me.ServerNumberLabel.Size = New System.Drawing.Size(39, 13)
        Me.ServerNumberLabel.TabIndex = 44
        Me.ServerNumberLabel.Text = "Label2"
        '
        'ServerPluginLabel
        '
        Me.ServerPluginLabel.AutoSize = True
        Me.ServerPluginLabel.Location = New System.Drawing.Point(336, 696)
        Me.ServerPluginLabel.Name = "ServerPluginLabel"
        Me.ServerPluginLabel.Size = New System.Drawing.Size(39, 13)
        Me.ServerPluginLabel.TabIndex = 43
        Me.ServerPluginLabel.Text = "Label2"
        '
        'ServerUrlLabel
        '
        Me.ServerUrlLabel.AutoSize = True
        Me.ServerUrlLabel.Location = New System.Drawing.Point(291, 696)
        Me.ServerUrlLabel.Name = "ServerUrlLabel"
        Me.ServerUrlLabel.Size = New System.Drawing.Size(39, 13)
        Me.ServerUrlLabel.TabIndex = 42
        Me.ServerUrlLabel.Text = "Label2"
        '
        'ServerNameLabel
        '
        Me.ServerNameLabel.AutoSize = True
        Me.ServerNameLabel.Location = New System.Drawing.Point(246, 696)
        Me.ServerNameLabel.Name = "ServerNameLabel"
        Me.ServerNameLabel.Size = New System.Drawing.Size(39, 13)
        Me.ServerNameLabel.TabIndex = 41
        Me.ServerNameLabel.Text = "Label2"
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'tooltip
        '
        Me.tooltip.Font = New System.Drawing.Font("Microsoft YaHei", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.tooltip.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(157, Byte), Integer))
        Me.tooltip.Image = Global.My.Resources.Resources.tooltip_r
        Me.tooltip.Location = New System.Drawing.Point(999, 166)
        Me.tooltip.Name = "tooltip"
        Me.tooltip.Size = New System.Drawing.Size(86, 23)
        Me.tooltip.TabIndex = 37
        Me.tooltip.Text = "Configraçi.."
        Me.tooltip.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tooltip.Visible = False
        '
        'PictureBox11
        '
        Me.PictureBox11.BackColor = System.Drawing.Color.FromArgb(CType(CType(12, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(28, Byte), Integer))
        Me.PictureBox11.Location = New System.Drawing.Point(396, 26)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(2, 301)
        Me.PictureBox11.TabIndex = 13
        Me.PictureBox11.TabStop = False
        '
        'sekme1icon
        '
        Me.sekme1icon.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.sekme1icon.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sekme1icon.Image = Global.My.Resources.Resources.maison_tribu
        Me.sekme1icon.Location = New System.Drawing.Point(397, 27)
        Me.sekme1icon.Name = "sekme1icon"
        Me.sekme1icon.Size = New System.Drawing.Size(61, 49)
        Me.sekme1icon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.sekme1icon.TabIndex = 12
        Me.sekme1icon.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.BackgroundImage = Global.My.Resources.Resources.window_title_center
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel2.Controls.Add(Me.title)
        Me.Panel2.Location = New System.Drawing.Point(37, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(398, 30)
        Me.Panel2.TabIndex = 35
        '
        'title
        '
        Me.title.BackColor = System.Drawing.Color.Transparent
        Me.title.Font = New System.Drawing.Font("Microsoft YaHei", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.title.ForeColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(206, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.title.Location = New System.Drawing.Point(-3, 0)
        Me.title.Name = "title"
        Me.title.Padding = New System.Windows.Forms.Padding(3)
        Me.title.Size = New System.Drawing.Size(398, 26)
        Me.title.TabIndex = 33
        Me.title.Text = "Fenravan Client"
        Me.title.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'exitbutton
        '
        Me.exitbutton.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(23, Byte), Integer))
        Me.exitbutton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.exitbutton.Image = Global.My.Resources.Resources.btn_cls
        Me.exitbutton.Location = New System.Drawing.Point(439, 3)
        Me.exitbutton.Name = "exitbutton"
        Me.exitbutton.Size = New System.Drawing.Size(19, 19)
        Me.exitbutton.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.exitbutton.TabIndex = 36
        Me.exitbutton.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(434, -3)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(32, 33)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 6
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(0, -2)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(37, 32)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 7
        Me.PictureBox4.TabStop = False
        '
        'sekme4
        '
        Me.sekme4.BackgroundImage = Global.My.Resources.Resources.window_midle_center
        Me.sekme4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.sekme4.Controls.Add(Me.show_ip_label)
        Me.sekme4.Controls.Add(Me.checkbox_show_ip)
        Me.sekme4.Controls.Add(Me.options_label)
        Me.sekme4.Controls.Add(Me.bayrak_eg)
        Me.sekme4.Controls.Add(Me.bayrak_fr)
        Me.sekme4.Controls.Add(Me.bayrak_es)
        Me.sekme4.Controls.Add(Me.bayrak_ro)
        Me.sekme4.Controls.Add(Me.bayrak_bg)
        Me.sekme4.Controls.Add(Me.bayrak_br)
        Me.sekme4.Controls.Add(Me.bayrak_de)
        Me.sekme4.Controls.Add(Me.bayrak_ru)
        Me.sekme4.Controls.Add(Me.bayrak_tr)
        Me.sekme4.Controls.Add(Me.bayrak_en)
        Me.sekme4.Controls.Add(Me.language)
        Me.sekme4.Controls.Add(Me.languagelabel)
        Me.sekme4.Location = New System.Drawing.Point(494, 375)
        Me.sekme4.Name = "sekme4"
        Me.sekme4.Size = New System.Drawing.Size(384, 292)
        Me.sekme4.TabIndex = 27
        Me.sekme4.Visible = False
        '
        'show_ip_label
        '
        Me.show_ip_label.AutoSize = True
        Me.show_ip_label.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.show_ip_label.Font = New System.Drawing.Font("Microsoft YaHei", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.show_ip_label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.show_ip_label.Location = New System.Drawing.Point(54, 210)
        Me.show_ip_label.Name = "show_ip_label"
        Me.show_ip_label.Padding = New System.Windows.Forms.Padding(3)
        Me.show_ip_label.Size = New System.Drawing.Size(153, 25)
        Me.show_ip_label.TabIndex = 41
        Me.show_ip_label.Text = "Show IP in Tab Names"
        '
        'checkbox_show_ip
        '
        Me.checkbox_show_ip.BackColor = System.Drawing.Color.Transparent
        Me.checkbox_show_ip.Cursor = System.Windows.Forms.Cursors.Hand
        Me.checkbox_show_ip.Image = Global.My.Resources.Resources.checkbox_plus
        Me.checkbox_show_ip.Location = New System.Drawing.Point(24, 211)
        Me.checkbox_show_ip.Name = "checkbox_show_ip"
        Me.checkbox_show_ip.Size = New System.Drawing.Size(24, 24)
        Me.checkbox_show_ip.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.checkbox_show_ip.TabIndex = 40
        Me.checkbox_show_ip.TabStop = False
        '
        'options_label
        '
        Me.options_label.AutoSize = True
        Me.options_label.BackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(89, Byte), Integer))
        Me.options_label.Font = New System.Drawing.Font("Microsoft YaHei", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.options_label.ForeColor = System.Drawing.Color.White
        Me.options_label.Location = New System.Drawing.Point(20, 166)
        Me.options_label.Name = "options_label"
        Me.options_label.Padding = New System.Windows.Forms.Padding(3)
        Me.options_label.Size = New System.Drawing.Size(77, 26)
        Me.options_label.TabIndex = 39
        Me.options_label.Text = "Options:"
        '
        'bayrak_eg
        '
        Me.bayrak_eg.BackColor = System.Drawing.Color.White
        Me.bayrak_eg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bayrak_eg.Image = Global.My.Resources.Resources.flag_eg
        Me.bayrak_eg.Location = New System.Drawing.Point(256, 59)
        Me.bayrak_eg.Name = "bayrak_eg"
        Me.bayrak_eg.Size = New System.Drawing.Size(43, 33)
        Me.bayrak_eg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.bayrak_eg.TabIndex = 38
        Me.bayrak_eg.TabStop = False
        '
        'bayrak_fr
        '
        Me.bayrak_fr.BackColor = System.Drawing.Color.White
        Me.bayrak_fr.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bayrak_fr.Image = Global.My.Resources.Resources.flag_fr
        Me.bayrak_fr.Location = New System.Drawing.Point(82, 107)
        Me.bayrak_fr.Name = "bayrak_fr"
        Me.bayrak_fr.Size = New System.Drawing.Size(43, 33)
        Me.bayrak_fr.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.bayrak_fr.TabIndex = 37
        Me.bayrak_fr.TabStop = False
        '
        'bayrak_es
        '
        Me.bayrak_es.BackColor = System.Drawing.Color.White
        Me.bayrak_es.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bayrak_es.Image = Global.My.Resources.Resources.flag_es
        Me.bayrak_es.Location = New System.Drawing.Point(198, 59)
        Me.bayrak_es.Name = "bayrak_es"
        Me.bayrak_es.Size = New System.Drawing.Size(43, 33)
        Me.bayrak_es.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.bayrak_es.TabIndex = 36
        Me.bayrak_es.TabStop = False
        '
        'bayrak_ro
        '
        Me.bayrak_ro.BackColor = System.Drawing.Color.White
        Me.bayrak_ro.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bayrak_ro.Image = Global.My.Resources.Resources.flag_ro
        Me.bayrak_ro.Location = New System.Drawing.Point(24, 107)
        Me.bayrak_ro.Name = "bayrak_ro"
        Me.bayrak_ro.Size = New System.Drawing.Size(43, 33)
        Me.bayrak_ro.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.bayrak_ro.TabIndex = 35
        Me.bayrak_ro.TabStop = False
        '
        'bayrak_bg
        '
        Me.bayrak_bg.BackColor = System.Drawing.Color.White
        Me.bayrak_bg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bayrak_bg.Image = Global.My.Resources.Resources.flag_bg
        Me.bayrak_bg.Location = New System.Drawing.Point(140, 108)
        Me.bayrak_bg.Name = "bayrak_bg"
        Me.bayrak_bg.Size = New System.Drawing.Size(43, 33)
        Me.bayrak_bg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.bayrak_bg.TabIndex = 34
        Me.bayrak_bg.TabStop = False
        '
        'bayrak_br
        '
        Me.bayrak_br.BackColor = System.Drawing.Color.White
        Me.bayrak_br.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bayrak_br.Image = Global.My.Resources.Resources.flag_br
        Me.bayrak_br.Location = New System.Drawing.Point(140, 59)
        Me.bayrak_br.Name = "bayrak_br"
        Me.bayrak_br.Size = New System.Drawing.Size(43, 33)
        Me.bayrak_br.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.bayrak_br.TabIndex = 33
        Me.bayrak_br.TabStop = False
        '
        'bayrak_de
        '
        Me.bayrak_de.BackColor = System.Drawing.Color.White
        Me.bayrak_de.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bayrak_de.Image = Global.My.Resources.Resources.flag_de
        Me.bayrak_de.Location = New System.Drawing.Point(256, 108)
        Me.bayrak_de.Name = "bayrak_de"
        Me.bayrak_de.Size = New System.Drawing.Size(43, 33)
        Me.bayrak_de.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.bayrak_de.TabIndex = 32
        Me.bayrak_de.TabStop = False
        Me.bayrak_de.Visible = False
        '
        'bayrak_ru
        '
        Me.bayrak_ru.BackColor = System.Drawing.Color.White
        Me.bayrak_ru.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bayrak_ru.Image = Global.My.Resources.Resources.flag_ru
        Me.bayrak_ru.Location = New System.Drawing.Point(198, 107)
        Me.bayrak_ru.Name = "bayrak_ru"
        Me.bayrak_ru.Size = New System.Drawing.Size(43, 33)
        Me.bayrak_ru.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.bayrak_ru.TabIndex = 31
        Me.bayrak_ru.TabStop = False
        '
        'bayrak_tr
        '
        Me.bayrak_tr.BackColor = System.Drawing.Color.White
        Me.bayrak_tr.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bayrak_tr.Image = Global.My.Resources.Resources.flag_tr
        Me.bayrak_tr.Location = New System.Drawing.Point(82, 59)
        Me.bayrak_tr.Name = "bayrak_tr"
        Me.bayrak_tr.Size = New System.Drawing.Size(43, 33)
        Me.bayrak_tr.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.bayrak_tr.TabIndex = 30
        Me.bayrak_tr.TabStop = False
        '
        'bayrak_en
        '
        Me.bayrak_en.BackColor = System.Drawing.Color.Gold
        Me.bayrak_en.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bayrak_en.Image = CType(resources.GetObject("bayrak_en.Image"), System.Drawing.Image)
        Me.bayrak_en.Location = New System.Drawing.Point(24, 59)
        Me.bayrak_en.Name = "bayrak_en"
        Me.bayrak_en.Size = New System.Drawing.Size(43, 33)
        Me.bayrak_en.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.bayrak_en.TabIndex = 28
        Me.bayrak_en.TabStop = False
        '
        'language
        '
        Me.language.AutoSize = True
        Me.language.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.language.Font = New System.Drawing.Font("Microsoft YaHei", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.language.ForeColor = System.Drawing.Color.White
        Me.language.Location = New System.Drawing.Point(116, 18)
        Me.language.Name = "language"
        Me.language.Padding = New System.Windows.Forms.Padding(3)
        Me.language.Size = New System.Drawing.Size(64, 26)
        Me.language.TabIndex = 29
        Me.language.Text = "Türkçe"
        '
        'languagelabel
        '
        Me.languagelabel.AutoSize = True
        Me.languagelabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(89, Byte), Integer))
        Me.languagelabel.Font = New System.Drawing.Font("Microsoft YaHei", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.languagelabel.ForeColor = System.Drawing.Color.White
        Me.languagelabel.Location = New System.Drawing.Point(20, 18)
        Me.languagelabel.Name = "languagelabel"
        Me.languagelabel.Padding = New System.Windows.Forms.Padding(3)
        Me.languagelabel.Size = New System.Drawing.Size(90, 26)
        Me.languagelabel.TabIndex = 28
        Me.languagelabel.Text = "Language:"
        '
        'sekme3
        '
        Me.sekme3.BackgroundImage = Global.My.Resources.Resources.window_midle_center
        Me.sekme3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.sekme3.Controls.Add(Me.thankslabel)
        Me.sekme3.Controls.Add(Me.changelog_content)
        Me.sekme3.Controls.Add(Me.changelog_title)
        Me.sekme3.Location = New System.Drawing.Point(12, 375)
        Me.sekme3.Name = "sekme3"
        Me.sekme3.Size = New System.Drawing.Size(384, 292)
        Me.sekme3.TabIndex = 26
        Me.sekme3.Visible = False
        '
        'thankslabel
        '
        Me.thankslabel.AutoSize = True
        Me.thankslabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(88, Byte), Integer))
        Me.thankslabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.thankslabel.Font = New System.Drawing.Font("Microsoft YaHei", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.thankslabel.ForeColor = System.Drawing.Color.White
        Me.thankslabel.Location = New System.Drawing.Point(214, 30)
        Me.thankslabel.Name = "thankslabel"
        Me.thankslabel.Padding = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.thankslabel.Size = New System.Drawing.Size(145, 17)
        Me.thankslabel.TabIndex = 8
        Me.thankslabel.Text = "thanks for translators"
        '
        'changelog_content
        '
        Me.changelog_content.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(88, Byte), Integer))
        Me.changelog_content.Font = New System.Drawing.Font("Microsoft YaHei", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.changelog_content.ForeColor = System.Drawing.Color.White
        Me.changelog_content.Location = New System.Drawing.Point(22, 65)
        Me.changelog_content.Name = "changelog_content"
        Me.changelog_content.Padding = New System.Windows.Forms.Padding(6)
        Me.changelog_content.Size = New System.Drawing.Size(337, 27)
        Me.changelog_content.TabIndex = 4
        Me.changelog_content.Text = "performance and security enhancements"
        '
        'changelog_title
        '
        Me.changelog_title.AutoSize = True
        Me.changelog_title.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(88, Byte), Integer))
        Me.changelog_title.Font = New System.Drawing.Font("Microsoft YaHei", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.changelog_title.ForeColor = System.Drawing.Color.White
        Me.changelog_title.Location = New System.Drawing.Point(22, 30)
        Me.changelog_title.Name = "changelog_title"
        Me.changelog_title.Padding = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.changelog_title.Size = New System.Drawing.Size(118, 17)
        Me.changelog_title.TabIndex = 3
        Me.changelog_title.Text = "v3.2 - 03.04.2020"
        '
        'sekme4icon
        '
        Me.sekme4icon.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.sekme4icon.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sekme4icon.Image = Global.My.Resources.Resources.options
        Me.sekme4icon.Location = New System.Drawing.Point(397, 174)
        Me.sekme4icon.Name = "sekme4icon"
        Me.sekme4icon.Size = New System.Drawing.Size(61, 49)
        Me.sekme4icon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.sekme4icon.TabIndex = 27
        Me.sekme4icon.TabStop = False
        '
        'sekme2
        '
        Me.sekme2.BackgroundImage = Global.My.Resources.Resources.window_midle_center
        Me.sekme2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.sekme2.Controls.Add(Me.pagination3)
        Me.sekme2.Controls.Add(Me.Game8Panel)
        Me.sekme2.Controls.Add(Me.Game7Panel)
        Me.sekme2.Controls.Add(Me.Game3Panel)
        Me.sekme2.Controls.Add(Me.Game5Panel)
        Me.sekme2.Controls.Add(Me.Game6Panel)
        Me.sekme2.Controls.Add(Me.Game4Panel)
        Me.sekme2.Controls.Add(Me.Game2Panel)
        Me.sekme2.Controls.Add(Me.Game1Panel)
        Me.sekme2.Controls.Add(Me.pagination2)
        Me.sekme2.Controls.Add(Me.pagination1)
        Me.sekme2.Controls.Add(Me.playlabel)
        Me.sekme2.Controls.Add(Me.PictureBox16)
        Me.sekme2.Location = New System.Drawing.Point(494, 29)
        Me.sekme2.Name = "sekme2"
        Me.sekme2.Size = New System.Drawing.Size(384, 292)
        Me.sekme2.TabIndex = 20
        Me.sekme2.Visible = False
        '
        'pagination3
        '
        Me.pagination3.BackColor = System.Drawing.Color.Transparent
        Me.pagination3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pagination3.Font = New System.Drawing.Font("Microsoft YaHei", 8.25!)
        Me.pagination3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.pagination3.Image = Global.My.Resources.Resources.pagenormal
        Me.pagination3.Location = New System.Drawing.Point(341, 267)
        Me.pagination3.Name = "pagination3"
        Me.pagination3.Size = New System.Drawing.Size(30, 25)
        Me.pagination3.TabIndex = 60
        Me.pagination3.Text = "3"
        Me.pagination3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Game8Panel
        '
        Me.Game8Panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Game8Panel.Controls.Add(Me.tfm8domain)
        Me.Game8Panel.Controls.Add(Me.tfm8name)
        Me.Game8Panel.Controls.Add(Me.tfm8image)
        Me.Game8Panel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Game8Panel.Location = New System.Drawing.Point(196, 200)
        Me.Game8Panel.Name = "Game8Panel"
        Me.Game8Panel.Size = New System.Drawing.Size(174, 54)
        Me.Game8Panel.TabIndex = 56
        '
        'tfm8domain
        '
        Me.tfm8domain.AutoSize = True
        Me.tfm8domain.Font = New System.Drawing.Font("Microsoft YaHei", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.tfm8domain.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(123, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.tfm8domain.Location = New System.Drawing.Point(60, 26)
        Me.tfm8domain.Name = "tfm8domain"
        Me.tfm8domain.Size = New System.Drawing.Size(42, 17)
        Me.tfm8domain.TabIndex = 2
        Me.tfm8domain.Text = "demo"
        '
        'tfm8name
        '
        Me.tfm8name.AutoSize = True
        Me.tfm8name.Font = New System.Drawing.Font("Microsoft YaHei", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.tfm8name.ForeColor = System.Drawing.Color.White
        Me.tfm8name.Location = New System.Drawing.Point(58, 7)
        Me.tfm8name.Name = "tfm8name"
        Me.tfm8name.Size = New System.Drawing.Size(52, 20)
        Me.tfm8name.TabIndex = 1
        Me.tfm8name.Text = "demo"
        '
        'tfm8image
        '
        Me.tfm8image.Location = New System.Drawing.Point(0, 0)
        Me.tfm8image.Name = "tfm8image"
        Me.tfm8image.Size = New System.Drawing.Size(54, 54)
        Me.tfm8image.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.tfm8image.TabIndex = 0
        Me.tfm8image.TabStop = False
        '
        'Game7Panel
        '
        Me.Game7Panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Game7Panel.Controls.Add(Me.tfm7domain)
        Me.Game7Panel.Controls.Add(Me.tfm7name)
        Me.Game7Panel.Controls.Add(Me.tfm7image)
        Me.Game7Panel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Game7Panel.Location = New System.Drawing.Point(9, 200)
        Me.Game7Panel.Name = "Game7Panel"
        Me.Game7Panel.Size = New System.Drawing.Size(174, 54)
        Me.Game7Panel.TabIndex = 59
        '
        'tfm7domain
        '
        Me.tfm7domain.AutoSize = True
        Me.tfm7domain.Font = New System.Drawing.Font("Microsoft YaHei", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.tfm7domain.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(123, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.tfm7domain.Location = New System.Drawing.Point(60, 26)
        Me.tfm7domain.Name = "tfm7domain"
        Me.tfm7domain.Size = New System.Drawing.Size(42, 17)
        Me.tfm7domain.TabIndex = 2
        Me.tfm7domain.Text = "demo"
        '
        'tfm7name
        '
        Me.tfm7name.AutoSize = True
        Me.tfm7name.Font = New System.Drawing.Font("Microsoft YaHei", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.tfm7name.ForeColor = System.Drawing.Color.White
        Me.tfm7name.Location = New System.Drawing.Point(58, 7)
        Me.tfm7name.Name = "tfm7name"
        Me.tfm7name.Size = New System.Drawing.Size(52, 20)
        Me.tfm7name.TabIndex = 1
        Me.tfm7name.Text = "demo"
        '
        'tfm7image
        '
        Me.tfm7image.Location = New System.Drawing.Point(0, 0)
        Me.tfm7image.Name = "tfm7image"
        Me.tfm7image.Size = New System.Drawing.Size(54, 54)
        Me.tfm7image.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.tfm7image.TabIndex = 0
        Me.tfm7image.TabStop = False
        '
        'Game3Panel
        '
        Me.Game3Panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Game3Panel.Controls.Add(Me.tfm3domain)
        Me.Game3Panel.Controls.Add(Me.tfm3name)
        Me.Game3Panel.Controls.Add(Me.tfm3image)
        Me.Game3Panel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Game3Panel.Location = New System.Drawing.Point(9, 74)
        Me.Game3Panel.Name = "Game3Panel"
        Me.Game3Panel.Size = New System.Drawing.Size(174, 54)
        Me.Game3Panel.TabIndex = 53
        '
        'tfm3domain
        '
        Me.tfm3domain.AutoSize = True
        Me.tfm3domain.Font = New System.Drawing.Font("Microsoft YaHei", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.tfm3domain.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(123, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.tfm3domain.Location = New System.Drawing.Point(60, 26)
        Me.tfm3domain.Name = "tfm3domain"
        Me.tfm3domain.Size = New System.Drawing.Size(42, 17)
        Me.tfm3domain.TabIndex = 2
        Me.tfm3domain.Text = "demo"
        '
        'tfm3name
        '
        Me.tfm3name.AutoSize = True
        Me.tfm3name.Font = New System.Drawing.Font("Microsoft YaHei", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.tfm3name.ForeColor = System.Drawing.Color.White
        Me.tfm3name.Location = New System.Drawing.Point(58, 7)
        Me.tfm3name.Name = "tfm3name"
        Me.tfm3name.Size = New System.Drawing.Size(52, 20)
        Me.tfm3name.TabIndex = 1
        Me.tfm3name.Text = "demo"
        '
        'tfm3image
        '
        Me.tfm3image.Location = New System.Drawing.Point(0, 0)
        Me.tfm3image.Name = "tfm3image"
        Me.tfm3image.Size = New System.Drawing.Size(54, 54)
        Me.tfm3image.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.tfm3image.TabIndex = 0
        Me.tfm3image.TabStop = False
        '
        'Game5Panel
        '
        Me.Game5Panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Game5Panel.Controls.Add(Me.tfm5domain)
        Me.Game5Panel.Controls.Add(Me.tfm5name)
        Me.Game5Panel.Controls.Add(Me.tfm5image)
        Me.Game5Panel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Game5Panel.Location = New System.Drawing.Point(9, 137)
        Me.Game5Panel.Name = "Game5Panel"
        Me.Game5Panel.Size = New System.Drawing.Size(174, 54)
        Me.Game5Panel.TabIndex = 54
        '
        'tfm5domain
        '
        Me.tfm5domain.AutoSize = True
        Me.tfm5domain.Font = New System.Drawing.Font("Microsoft YaHei", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.tfm5domain.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(123, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.tfm5domain.Location = New System.Drawing.Point(60, 26)
        Me.tfm5domain.Name = "tfm5domain"
        Me.tfm5domain.Size = New System.Drawing.Size(42, 17)
        Me.tfm5domain.TabIndex = 2
        Me.tfm5domain.Text = "demo"
        '
        'tfm5name
        '
        Me.tfm5name.AutoSize = True
        Me.tfm5name.Font = New System.Drawing.Font("Microsoft YaHei", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.tfm5name.ForeColor = System.Drawing.Color.White
        Me.tfm5name.Location = New System.Drawing.Point(58, 7)
        Me.tfm5name.Name = "tfm5name"
        Me.tfm5name.Size = New System.Drawing.Size(52, 20)
        Me.tfm5name.TabIndex = 1
        Me.tfm5name.Text = "demo"
        '
        'tfm5image
        '
        Me.tfm5image.Location = New System.Drawing.Point(0, 0)
        Me.tfm5image.Name = "tfm5image"
        Me.tfm5image.Size = New System.Drawing.Size(54, 54)
        Me.tfm5image.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.tfm5image.TabIndex = 0
        Me.tfm5image.TabStop = False
        '
        'Game6Panel
        '
        Me.Game6Panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Game6Panel.Controls.Add(Me.tfm6domain)
        Me.Game6Panel.Controls.Add(Me.tfm6name)
        Me.Game6Panel.Controls.Add(Me.tfm6image)
        Me.Game6Panel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Game6Panel.Location = New System.Drawing.Point(196, 137)
        Me.Game6Panel.Name = "Game6Panel"
        Me.Game6Panel.Size = New System.Drawing.Size(174, 54)
        Me.Game6Panel.TabIndex = 55
        '
        'tfm6domain
        '
        Me.tfm6domain.AutoSize = True
        Me.tfm6domain.Font = New System.Drawing.Font("Microsoft YaHei", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.tfm6domain.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(123, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.tfm6domain.Location = New System.Drawing.Point(60, 26)
        Me.tfm6domain.Name = "tfm6domain"
        Me.tfm6domain.Size = New System.Drawing.Size(42, 17)
        Me.tfm6domain.TabIndex = 2
        Me.tfm6domain.Text = "demo"
        '
        'tfm6name
        '
        Me.tfm6name.AutoSize = True
        Me.tfm6name.Font = New System.Drawing.Font("Microsoft YaHei", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.tfm6name.ForeColor = System.Drawing.Color.White
        Me.tfm6name.Location = New System.Drawing.Point(58, 7)
        Me.tfm6name.Name = "tfm6name"
        Me.tfm6name.Size = New System.Drawing.Size(52, 20)
        Me.tfm6name.TabIndex = 1
        Me.tfm6name.Text = "demo"
        '
        'tfm6image
        '
        Me.tfm6image.Location = New System.Drawing.Point(0, 0)
        Me.tfm6image.Name = "tfm6image"
        Me.tfm6image.Size = New System.Drawing.Size(54, 54)
        Me.tfm6image.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.tfm6image.TabIndex = 0
        Me.tfm6image.TabStop = False
        '
        'Game4Panel
        '
        Me.Game4Panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Game4Panel.Controls.Add(Me.tfm4domain)
        Me.Game4Panel.Controls.Add(Me.tfm4name)
        Me.Game4Panel.Controls.Add(Me.tfm4image)
        Me.Game4Panel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Game4Panel.Location = New System.Drawing.Point(196, 74)
        Me.Game4Panel.Name = "Game4Panel"
        Me.Game4Panel.Size = New System.Drawing.Size(174, 54)
        Me.Game4Panel.TabIndex = 56
        '
        'tfm4domain
        '
        Me.tfm4domain.AutoSize = True
        Me.tfm4domain.Font = New System.Drawing.Font("Microsoft YaHei", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.tfm4domain.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(123, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.tfm4domain.Location = New System.Drawing.Point(60, 26)
        Me.tfm4domain.Name = "tfm4domain"
        Me.tfm4domain.Size = New System.Drawing.Size(42, 17)
        Me.tfm4domain.TabIndex = 2
        Me.tfm4domain.Text = "demo"
        '
        'tfm4name
        '
        Me.tfm4name.AutoSize = True
        Me.tfm4name.Font = New System.Drawing.Font("Microsoft YaHei", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.tfm4name.ForeColor = System.Drawing.Color.White
        Me.tfm4name.Location = New System.Drawing.Point(58, 7)
        Me.tfm4name.Name = "tfm4name"
        Me.tfm4name.Size = New System.Drawing.Size(52, 20)
        Me.tfm4name.TabIndex = 1
        Me.tfm4name.Text = "demo"
        '
        'tfm4image
        '
        Me.tfm4image.Location = New System.Drawing.Point(0, 0)
        Me.tfm4image.Name = "tfm4image"
        Me.tfm4image.Size = New System.Drawing.Size(54, 54)
        Me.tfm4image.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.tfm4image.TabIndex = 0
        Me.tfm4image.TabStop = False
        '
        'Game2Panel
        '
        Me.Game2Panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Game2Panel.Controls.Add(Me.tfm2domain)
        Me.Game2Panel.Controls.Add(Me.tfm2name)
        Me.Game2Panel.Controls.Add(Me.tfm2image)
        Me.Game2Panel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Game2Panel.Location = New System.Drawing.Point(196, 11)
        Me.Game2Panel.Name = "Game2Panel"
        Me.Game2Panel.Size = New System.Drawing.Size(174, 54)
        Me.Game2Panel.TabIndex = 57
        '
        'tfm2domain
        '
        Me.tfm2domain.AutoSize = True
        Me.tfm2domain.Font = New System.Drawing.Font("Microsoft YaHei", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.tfm2domain.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(123, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.tfm2domain.Location = New System.Drawing.Point(60, 26)
        Me.tfm2domain.Name = "tfm2domain"
        Me.tfm2domain.Size = New System.Drawing.Size(42, 17)
        Me.tfm2domain.TabIndex = 2
        Me.tfm2domain.Text = "demo"
        '
        'tfm2name
        '
        Me.tfm2name.AutoSize = True
        Me.tfm2name.Font = New System.Drawing.Font("Microsoft YaHei", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.tfm2name.ForeColor = System.Drawing.Color.White
        Me.tfm2name.Location = New System.Drawing.Point(58, 7)
        Me.tfm2name.Name = "tfm2name"
        Me.tfm2name.Size = New System.Drawing.Size(52, 20)
        Me.tfm2name.TabIndex = 1
        Me.tfm2name.Text = "demo"
        '
        'tfm2image
        '
        Me.tfm2image.Location = New System.Drawing.Point(0, 0)
        Me.tfm2image.Name = "tfm2image"
        Me.tfm2image.Size = New System.Drawing.Size(54, 54)
        Me.tfm2image.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.tfm2image.TabIndex = 0
        Me.tfm2image.TabStop = False
        '
        'Game1Panel
        '
        Me.Game1Panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(89, Byte), Integer))
        Me.Game1Panel.Controls.Add(Me.tfm1domain)
        Me.Game1Panel.Controls.Add(Me.tfm1name)
        Me.Game1Panel.Controls.Add(Me.tfm1image)
        Me.Game1Panel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Game1Panel.Location = New System.Drawing.Point(9, 11)
        Me.Game1Panel.Name = "Game1Panel"
        Me.Game1Panel.Size = New System.Drawing.Size(174, 54)
        Me.Game1Panel.TabIndex = 52
        '
        'tfm1domain
        '
        Me.tfm1domain.AutoSize = True
        Me.tfm1domain.Font = New System.Drawing.Font("Microsoft YaHei", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.tfm1domain.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(123, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.tfm1domain.Location = New System.Drawing.Point(60, 26)
        Me.tfm1domain.Name = "tfm1domain"
        Me.tfm1domain.Size = New System.Drawing.Size(42, 17)
        Me.tfm1domain.TabIndex = 2
        Me.tfm1domain.Text = "demo"
        '
        'tfm1name
        '
        Me.tfm1name.AutoSize = True
        Me.tfm1name.Font = New System.Drawing.Font("Microsoft YaHei", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.tfm1name.ForeColor = System.Drawing.Color.White
        Me.tfm1name.Location = New System.Drawing.Point(58, 7)
        Me.tfm1name.Name = "tfm1name"
        Me.tfm1name.Size = New System.Drawing.Size(52, 20)
        Me.tfm1name.TabIndex = 1
        Me.tfm1name.Text = "demo"
        '
        'tfm1image
        '
        Me.tfm1image.Location = New System.Drawing.Point(0, 0)
        Me.tfm1image.Name = "tfm1image"
        Me.tfm1image.Size = New System.Drawing.Size(54, 54)
        Me.tfm1image.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.tfm1image.TabIndex = 0
        Me.tfm1image.TabStop = False
        '
        'pagination2
        '
        Me.pagination2.BackColor = System.Drawing.Color.Transparent
        Me.pagination2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pagination2.Font = New System.Drawing.Font("Microsoft YaHei", 8.25!)
        Me.pagination2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.pagination2.Image = Global.My.Resources.Resources.pagenormal
        Me.pagination2.Location = New System.Drawing.Point(307, 267)
        Me.pagination2.Name = "pagination2"
        Me.pagination2.Size = New System.Drawing.Size(30, 25)
        Me.pagination2.TabIndex = 51
        Me.pagination2.Text = "2"
        Me.pagination2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pagination1
        '
        Me.pagination1.BackColor = System.Drawing.Color.Transparent
        Me.pagination1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pagination1.Font = New System.Drawing.Font("Microsoft YaHei", 8.25!)
        Me.pagination1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.pagination1.Image = Global.My.Resources.Resources.pagedown
        Me.pagination1.Location = New System.Drawing.Point(273, 267)
        Me.pagination1.Name = "pagination1"
        Me.pagination1.Size = New System.Drawing.Size(30, 25)
        Me.pagination1.TabIndex = 50
        Me.pagination1.Text = "1"
        Me.pagination1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'playlabel
        '
        Me.playlabel.BackColor = System.Drawing.Color.Transparent
        Me.playlabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playlabel.Font = New System.Drawing.Font("Microsoft YaHei", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.playlabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.playlabel.Image = Global.My.Resources.Resources.button
        Me.playlabel.Location = New System.Drawing.Point(15, 270)
        Me.playlabel.Name = "playlabel"
        Me.playlabel.Size = New System.Drawing.Size(101, 18)
        Me.playlabel.TabIndex = 39
        Me.playlabel.Text = "Oyna"
        Me.playlabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox16
        '
        Me.PictureBox16.BackColor = System.Drawing.Color.FromArgb(CType(CType(73, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.PictureBox16.Location = New System.Drawing.Point(10, 261)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(361, 1)
        Me.PictureBox16.TabIndex = 24
        Me.PictureBox16.TabStop = False
        '
        'sekme1
        '
        Me.sekme1.BackgroundImage = Global.My.Resources.Resources.window_midle_center
        Me.sekme1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.sekme1.Controls.Add(Me.version_label)
        Me.sekme1.Controls.Add(Me.button_yt_fenravan)
        Me.sekme1.Controls.Add(Me.button_yt_quavavex)
        Me.sekme1.Controls.Add(Me.button_web_quavavex)
        Me.sekme1.Controls.Add(Me.button_dc)
        Me.sekme1.Controls.Add(Me.welcomelabel)
        Me.sekme1.Controls.Add(Me.PictureBox6)
        Me.sekme1.Location = New System.Drawing.Point(12, 29)
        Me.sekme1.Name = "sekme1"
        Me.sekme1.Size = New System.Drawing.Size(384, 292)
        Me.sekme1.TabIndex = 25
        '
        'version_label
        '
        Me.version_label.AutoSize = True
        Me.version_label.BackColor = System.Drawing.Color.Transparent
        Me.version_label.Font = New System.Drawing.Font("Microsoft YaHei", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.version_label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(123, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.version_label.Location = New System.Drawing.Point(347, 275)
        Me.version_label.Name = "version_label"
        Me.version_label.Size = New System.Drawing.Size(31, 17)
        Me.version_label.TabIndex = 5
        Me.version_label.Text = "v3.2"
        '
        'button_yt_fenravan
        '
        Me.button_yt_fenravan.BackColor = System.Drawing.Color.Transparent
        Me.button_yt_fenravan.Cursor = System.Windows.Forms.Cursors.Hand
        Me.button_yt_fenravan.Image = CType(resources.GetObject("button_yt_fenravan.Image"), System.Drawing.Image)
        Me.button_yt_fenravan.Location = New System.Drawing.Point(220, 225)
        Me.button_yt_fenravan.Name = "button_yt_fenravan"
        Me.button_yt_fenravan.Size = New System.Drawing.Size(69, 20)
        Me.button_yt_fenravan.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.button_yt_fenravan.TabIndex = 32
        Me.button_yt_fenravan.TabStop = False
        '
        'button_yt_quavavex
        '
        Me.button_yt_quavavex.BackColor = System.Drawing.Color.Transparent
        Me.button_yt_quavavex.Cursor = System.Windows.Forms.Cursors.Hand
        Me.button_yt_quavavex.Image = CType(resources.GetObject("button_yt_quavavex.Image"), System.Drawing.Image)
        Me.button_yt_quavavex.Location = New System.Drawing.Point(220, 251)
        Me.button_yt_quavavex.Name = "button_yt_quavavex"
        Me.button_yt_quavavex.Size = New System.Drawing.Size(69, 20)
        Me.button_yt_quavavex.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.button_yt_quavavex.TabIndex = 31
        Me.button_yt_quavavex.TabStop = False
        '
        'button_web_quavavex
        '
        Me.button_web_quavavex.BackColor = System.Drawing.Color.Transparent
        Me.button_web_quavavex.Cursor = System.Windows.Forms.Cursors.Hand
        Me.button_web_quavavex.Image = CType(resources.GetObject("button_web_quavavex.Image"), System.Drawing.Image)
        Me.button_web_quavavex.Location = New System.Drawing.Point(95, 251)
        Me.button_web_quavavex.Name = "button_web_quavavex"
        Me.button_web_quavavex.Size = New System.Drawing.Size(119, 20)
        Me.button_web_quavavex.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.button_web_quavavex.TabIndex = 30
        Me.button_web_quavavex.TabStop = False
        '
        'button_dc
        '
        Me.button_dc.BackColor = System.Drawing.Color.Transparent
        Me.button_dc.Cursor = System.Windows.Forms.Cursors.Hand
        Me.button_dc.Image = CType(resources.GetObject("button_dc.Image"), System.Drawing.Image)
        Me.button_dc.Location = New System.Drawing.Point(95, 225)
        Me.button_dc.Name = "button_dc"
        Me.button_dc.Size = New System.Drawing.Size(119, 20)
        Me.button_dc.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.button_dc.TabIndex = 29
        Me.button_dc.TabStop = False
        '
        'welcomelabel
        '
        Me.welcomelabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(89, Byte), Integer))
        Me.welcomelabel.Font = New System.Drawing.Font("Microsoft YaHei", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.welcomelabel.ForeColor = System.Drawing.Color.White
        Me.welcomelabel.Location = New System.Drawing.Point(54, 175)
        Me.welcomelabel.Name = "welcomelabel"
        Me.welcomelabel.Padding = New System.Windows.Forms.Padding(3)
        Me.welcomelabel.Size = New System.Drawing.Size(273, 32)
        Me.welcomelabel.TabIndex = 27
        Me.welcomelabel.Text = "Welcome to Fenravan Client"
        Me.welcomelabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox6.Image = Global.My.Resources.Resources.icondc
        Me.PictureBox6.Location = New System.Drawing.Point(0, 26)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(384, 137)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox6.TabIndex = 27
        Me.PictureBox6.TabStop = False
        '
        'sekme3icon
        '
        Me.sekme3icon.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.sekme3icon.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sekme3icon.Image = Global.My.Resources.Resources.message_accueil
        Me.sekme3icon.Location = New System.Drawing.Point(397, 125)
        Me.sekme3icon.Name = "sekme3icon"
        Me.sekme3icon.Size = New System.Drawing.Size(61, 49)
        Me.sekme3icon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.sekme3icon.TabIndex = 15
        Me.sekme3icon.TabStop = False
        '
        'sekme2icon
        '
        Me.sekme2icon.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.sekme2icon.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sekme2icon.Image = Global.My.Resources.Resources.liste_membres
        Me.sekme2icon.Location = New System.Drawing.Point(397, 76)
        Me.sekme2icon.Name = "sekme2icon"
        Me.sekme2icon.Size = New System.Drawing.Size(61, 49)
        Me.sekme2icon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.sekme2icon.TabIndex = 14
        Me.sekme2icon.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = CType(resources.GetObject("PictureBox2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Location = New System.Drawing.Point(2, 10)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(32, 308)
        Me.PictureBox2.TabIndex = 2
        Me.PictureBox2.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(0, 300)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(37, 33)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox7.TabIndex = 9
        Me.PictureBox7.TabStop = False
        '
        'PictureBox14
        '
        Me.PictureBox14.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.PictureBox14.Location = New System.Drawing.Point(397, 166)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(61, 159)
        Me.PictureBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox14.TabIndex = 17
        Me.PictureBox14.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(433, 29)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(32, 277)
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(434, 300)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(33, 33)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox9.TabIndex = 11
        Me.PictureBox9.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(25, 300)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(442, 32)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox8.TabIndex = 10
        Me.PictureBox8.TabStop = False
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Indigo
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(556, 336)
        Me.Controls.Add(Me.tooltip)
        Me.Controls.Add(Me.ServerNumberLabel)
        Me.Controls.Add(Me.ServerPluginLabel)
        Me.Controls.Add(Me.PictureBox11)
        Me.Controls.Add(Me.ServerUrlLabel)
        Me.Controls.Add(Me.sekme1icon)
        Me.Controls.Add(Me.ServerNameLabel)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.exitbutton)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.dilno)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.sekme4)
        Me.Controls.Add(Me.sekme3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.sekmeno)
        Me.Controls.Add(Me.sekme4icon)
        Me.Controls.Add(Me.sekme2)
        Me.Controls.Add(Me.sekme1)
        Me.Controls.Add(Me.sekme3icon)
        Me.Controls.Add(Me.sekme2icon)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.PictureBox14)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.PictureBox8)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(556, 336)
        Me.Name = "MainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Fenravan Client"
        Me.TransparencyKey = System.Drawing.Color.Indigo
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sekme1icon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.exitbutton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sekme4.ResumeLayout(False)
        Me.sekme4.PerformLayout()
        CType(Me.checkbox_show_ip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bayrak_eg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bayrak_fr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bayrak_es, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bayrak_ro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bayrak_bg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bayrak_br, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bayrak_de, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bayrak_ru, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bayrak_tr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bayrak_en, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sekme3.ResumeLayout(False)
        Me.sekme3.PerformLayout()
        CType(Me.sekme4icon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sekme2.ResumeLayout(False)
        Me.Game8Panel.ResumeLayout(False)
        Me.Game8Panel.PerformLayout()
        CType(Me.tfm8image, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Game7Panel.ResumeLayout(False)
        Me.Game7Panel.PerformLayout()
        CType(Me.tfm7image, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Game3Panel.ResumeLayout(False)
        Me.Game3Panel.PerformLayout()
        CType(Me.tfm3image, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Game5Panel.ResumeLayout(False)
        Me.Game5Panel.PerformLayout()
        CType(Me.tfm5image, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Game6Panel.ResumeLayout(False)
        Me.Game6Panel.PerformLayout()
        CType(Me.tfm6image, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Game4Panel.ResumeLayout(False)
        Me.Game4Panel.PerformLayout()
        CType(Me.tfm4image, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Game2Panel.ResumeLayout(False)
        Me.Game2Panel.PerformLayout()
        CType(Me.tfm2image, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Game1Panel.ResumeLayout(False)
        Me.Game1Panel.PerformLayout()
        CType(Me.tfm1image, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sekme1.ResumeLayout(False)
        Me.sekme1.PerformLayout()
        CType(Me.button_yt_fenravan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.button_yt_quavavex, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.button_web_quavavex, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.button_dc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sekme3icon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sekme2icon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents sekme1icon As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents sekme2icon As System.Windows.Forms.PictureBox
    Friend WithEvents sekme3icon As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents sekme2 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents sekme1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents sekmeno As System.Windows.Forms.Label
    Friend WithEvents sekmetimer As System.Windows.Forms.Timer
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents welcomelabel As System.Windows.Forms.Label
    Friend WithEvents button_dc As System.Windows.Forms.PictureBox
    Friend WithEvents button_web_quavavex As System.Windows.Forms.PictureBox
    Friend WithEvents button_yt_fenravan As System.Windows.Forms.PictureBox
    Friend WithEvents button_yt_quavavex As System.Windows.Forms.PictureBox
    Friend WithEvents sekme3 As System.Windows.Forms.Panel
    Friend WithEvents sekme4icon As System.Windows.Forms.PictureBox
    Friend WithEvents sekme4 As System.Windows.Forms.Panel
    Friend WithEvents version_label As System.Windows.Forms.Label
    Friend WithEvents changelog_title As System.Windows.Forms.Label
    Friend WithEvents changelog_content As System.Windows.Forms.Label
    Friend WithEvents languagelabel As System.Windows.Forms.Label
    Friend WithEvents language As System.Windows.Forms.Label
    Friend WithEvents bayrak_en As System.Windows.Forms.PictureBox
    Friend WithEvents bayrak_tr As System.Windows.Forms.PictureBox
    Friend WithEvents bayrak_ru As System.Windows.Forms.PictureBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents dilno As System.Windows.Forms.Label
    Friend WithEvents diltimer As System.Windows.Forms.Timer
    Friend WithEvents bayrak_eg As System.Windows.Forms.PictureBox
    Friend WithEvents bayrak_fr As System.Windows.Forms.PictureBox
    Friend WithEvents bayrak_es As System.Windows.Forms.PictureBox
    Friend WithEvents bayrak_ro As System.Windows.Forms.PictureBox
    Friend WithEvents bayrak_bg As System.Windows.Forms.PictureBox
    Friend WithEvents bayrak_br As System.Windows.Forms.PictureBox
    Friend WithEvents bayrak_de As System.Windows.Forms.PictureBox
    Friend WithEvents playlabel As System.Windows.Forms.Label
    Friend WithEvents title As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents exitbutton As System.Windows.Forms.PictureBox
    Friend WithEvents tooltip As System.Windows.Forms.Label
    Friend WithEvents first As System.Windows.Forms.Timer
    Friend WithEvents checkbox_show_ip As System.Windows.Forms.PictureBox
    Friend WithEvents options_label As System.Windows.Forms.Label
    Friend WithEvents show_ip_label As System.Windows.Forms.Label
    Friend WithEvents thankslabel As System.Windows.Forms.Label
    Friend WithEvents ServerNumberLabel As System.Windows.Forms.Label
    Friend WithEvents ServerPluginLabel As System.Windows.Forms.Label
    Friend WithEvents ServerUrlLabel As System.Windows.Forms.Label
    Friend WithEvents ServerNameLabel As System.Windows.Forms.Label
    Friend WithEvents pagination1 As System.Windows.Forms.Label
    Friend WithEvents pagination2 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Game7Panel As System.Windows.Forms.Panel
    Friend WithEvents tfm7domain As System.Windows.Forms.Label
    Friend WithEvents tfm7name As System.Windows.Forms.Label
    Friend WithEvents tfm7image As System.Windows.Forms.PictureBox
    Friend WithEvents Game3Panel As System.Windows.Forms.Panel
    Friend WithEvents tfm3domain As System.Windows.Forms.Label
    Friend WithEvents tfm3name As System.Windows.Forms.Label
    Friend WithEvents tfm3image As System.Windows.Forms.PictureBox
    Friend WithEvents Game5Panel As System.Windows.Forms.Panel
    Friend WithEvents tfm5domain As System.Windows.Forms.Label
    Friend WithEvents tfm5name As System.Windows.Forms.Label
    Friend WithEvents tfm5image As System.Windows.Forms.PictureBox
    Friend WithEvents Game6Panel As System.Windows.Forms.Panel
    Friend WithEvents tfm6domain As System.Windows.Forms.Label
    Friend WithEvents tfm6name As System.Windows.Forms.Label
    Friend WithEvents tfm6image As System.Windows.Forms.PictureBox
    Friend WithEvents Game4Panel As System.Windows.Forms.Panel
    Friend WithEvents tfm4domain As System.Windows.Forms.Label
    Friend WithEvents tfm4name As System.Windows.Forms.Label
    Friend WithEvents tfm4image As System.Windows.Forms.PictureBox
    Friend WithEvents Game2Panel As System.Windows.Forms.Panel
    Friend WithEvents tfm2domain As System.Windows.Forms.Label
    Friend WithEvents tfm2name As System.Windows.Forms.Label
    Friend WithEvents tfm2image As System.Windows.Forms.PictureBox
    Friend WithEvents Game1Panel As System.Windows.Forms.Panel
    Friend WithEvents tfm1domain As System.Windows.Forms.Label
    Friend WithEvents tfm1name As System.Windows.Forms.Label
    Friend WithEvents tfm1image As System.Windows.Forms.PictureBox
    Friend WithEvents Game8Panel As System.Windows.Forms.Panel
    Friend WithEvents tfm8domain As System.Windows.Forms.Label
    Friend WithEvents tfm8name As System.Windows.Forms.Label
    Friend WithEvents tfm8image As System.Windows.Forms.PictureBox
    Friend WithEvents pagination3 As System.Windows.Forms.Label

End Class
