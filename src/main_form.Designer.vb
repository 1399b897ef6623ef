<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class main_form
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(main_form))
        Me.Main = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label_status = New System.Windows.Forms.Label()
        Me.Label_sign = New System.Windows.Forms.Label()
        Me.Label_internet = New System.Windows.Forms.Label()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Label_Ip_show = New System.Windows.Forms.Label()
        Me.Label_hotspotip = New System.Windows.Forms.Label()
        Me.Button_stop = New System.Windows.Forms.Button()
        Me.RichTextBox_pass = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox_name = New System.Windows.Forms.RichTextBox()
        Me.Button_Start = New System.Windows.Forms.Button()
        Me.Label_pass = New System.Windows.Forms.Label()
        Me.Label_essid = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label_spd = New System.Windows.Forms.Label()
        Me.Label_global = New System.Windows.Forms.Label()
        Me.Label_int_ip = New System.Windows.Forms.Label()
        Me.Label_down_total = New System.Windows.Forms.Label()
        Me.Label_Total_up = New System.Windows.Forms.Label()
        Me.Label_down_speed = New System.Windows.Forms.Label()
        Me.Label_up_speed = New System.Windows.Forms.Label()
        Me.TotalDLLabel = New System.Windows.Forms.Label()
        Me.TotalUploadLabel = New System.Windows.Forms.Label()
        Me.ExtIpLabel = New System.Windows.Forms.Label()
        Me.IpaddrLabel = New System.Windows.Forms.Label()
        Me.DownloadLabel = New System.Windows.Forms.Label()
        Me.UploadLabel = New System.Windows.Forms.Label()
        Me.Label_sel_intf = New System.Windows.Forms.Label()
        Me.NICComboBox = New System.Windows.Forms.ComboBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label_type = New System.Windows.Forms.Label()
        Me.Label_mac = New System.Windows.Forms.Label()
        Me.Label_ip = New System.Windows.Forms.Label()
        Me.Clients_ListBox = New System.Windows.Forms.ListBox()
        Me.Label_clients = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel_web = New System.Windows.Forms.LinkLabel()
        Me.Label_About = New System.Windows.Forms.Label()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.ToolTip_maker = New System.Windows.Forms.ToolTip(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Main.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Main
        '
        Me.Main.Controls.Add(Me.TabPage1)
        Me.Main.Controls.Add(Me.TabPage2)
        Me.Main.Controls.Add(Me.TabPage3)
        Me.Main.Location = New System.Drawing.Point(-3, -2)
        Me.Main.Name = "Main"
        Me.Main.SelectedIndex = 0
        Me.Main.Size = New System.Drawing.Size(497, 425)
        Me.Main.TabIndex = 8
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Transparent
        Me.TabPage1.BackgroundImage = CType(resources.GetObject("TabPage1.BackgroundImage"), System.Drawing.Image)
        Me.TabPage1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage1.Controls.Add(Me.Label_status)
        Me.TabPage1.Controls.Add(Me.Label_sign)
        Me.TabPage1.Controls.Add(Me.Label_internet)
        Me.TabPage1.Controls.Add(Me.StatusStrip1)
        Me.TabPage1.Controls.Add(Me.Label_Ip_show)
        Me.TabPage1.Controls.Add(Me.Label_hotspotip)
        Me.TabPage1.Controls.Add(Me.Button_stop)
        Me.TabPage1.Controls.Add(Me.RichTextBox_pass)
        Me.TabPage1.Controls.Add(Me.RichTextBox_name)
        Me.TabPage1.Controls.Add(Me.Button_Start)
        Me.TabPage1.Controls.Add(Me.Label_pass)
        Me.TabPage1.Controls.Add(Me.Label_essid)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(489, 399)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Main"
        '
        'Label_status
        '
        Me.Label_status.AutoSize = True
        Me.Label_status.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_status.Location = New System.Drawing.Point(297, 173)
        Me.Label_status.Name = "Label_status"
        Me.Label_status.Size = New System.Drawing.Size(49, 16)
        Me.Label_status.TabIndex = 20
        Me.Label_status.Text = "status"
        '
        'Label_sign
        '
        Me.Label_sign.AutoSize = True
        Me.Label_sign.BackColor = System.Drawing.Color.Transparent
        Me.Label_sign.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_sign.Location = New System.Drawing.Point(224, 173)
        Me.Label_sign.Name = "Label_sign"
        Me.Label_sign.Size = New System.Drawing.Size(78, 15)
        Me.Label_sign.TabIndex = 19
        Me.Label_sign.Text = "Checking..."
        '
        'Label_internet
        '
        Me.Label_internet.AutoSize = True
        Me.Label_internet.BackColor = System.Drawing.Color.Transparent
        Me.Label_internet.Font = New System.Drawing.Font("Lucida Calligraphy", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_internet.Location = New System.Drawing.Point(30, 169)
        Me.Label_internet.Name = "Label_internet"
        Me.Label_internet.Size = New System.Drawing.Size(177, 24)
        Me.Label_internet.TabIndex = 17
        Me.Label_internet.Text = "Internet Status :"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.Color.Transparent
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(3, 374)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(483, 22)
        Me.StatusStrip1.TabIndex = 16
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(57, 17)
        Me.ToolStripStatusLabel1.Text = "Waiting..."
        '
        'Label_Ip_show
        '
        Me.Label_Ip_show.AutoSize = True
        Me.Label_Ip_show.BackColor = System.Drawing.Color.Transparent
        Me.Label_Ip_show.Location = New System.Drawing.Point(163, 339)
        Me.Label_Ip_show.Name = "Label_Ip_show"
        Me.Label_Ip_show.Size = New System.Drawing.Size(17, 13)
        Me.Label_Ip_show.TabIndex = 15
        Me.Label_Ip_show.Text = "IP"
        Me.Label_Ip_show.Visible = False
        '
        'Label_hotspotip
        '
        Me.Label_hotspotip.AutoSize = True
        Me.Label_hotspotip.BackColor = System.Drawing.Color.Transparent
        Me.Label_hotspotip.Location = New System.Drawing.Point(66, 339)
        Me.Label_hotspotip.Name = "Label_hotspotip"
        Me.Label_hotspotip.Size = New System.Drawing.Size(91, 13)
        Me.Label_hotspotip.TabIndex = 14
        Me.Label_hotspotip.Text = "Your Hotspot IP ="
        Me.Label_hotspotip.Visible = False
        '
        'Button_stop
        '
        Me.Button_stop.Image = CType(resources.GetObject("Button_stop.Image"), System.Drawing.Image)
        Me.Button_stop.Location = New System.Drawing.Point(254, 231)
        Me.Button_stop.Name = "Button_stop"
        Me.Button_stop.Size = New System.Drawing.Size(133, 44)
        Me.Button_stop.TabIndex = 13
        Me.Button_stop.UseVisualStyleBackColor = True
        '
        'RichTextBox_pass
        '
        Me.RichTextBox_pass.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RichTextBox_pass.Location = New System.Drawing.Point(240, 114)
        Me.RichTextBox_pass.Name = "RichTextBox_pass"
        Me.RichTextBox_pass.Size = New System.Drawing.Size(147, 33)
        Me.RichTextBox_pass.TabIndex = 12
        Me.RichTextBox_pass.Text = "qwerty12345"
        Me.ToolTip_maker.SetToolTip(Me.RichTextBox_pass, "This feild is required.")
        '
        'RichTextBox_name
        '
        Me.RichTextBox_name.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RichTextBox_name.Location = New System.Drawing.Point(240, 64)
        Me.RichTextBox_name.Name = "RichTextBox_name"
        Me.RichTextBox_name.Size = New System.Drawing.Size(147, 31)
        Me.RichTextBox_name.TabIndex = 11
        Me.RichTextBox_name.Text = "infinite"
        Me.ToolTip_maker.SetToolTip(Me.RichTextBox_name, "This feild is Required.")
        '
        'Button_Start
        '
        Me.Button_Start.Image = CType(resources.GetObject("Button_Start.Image"), System.Drawing.Image)
        Me.Button_Start.Location = New System.Drawing.Point(69, 231)
        Me.Button_Start.Name = "Button_Start"
        Me.Button_Start.Size = New System.Drawing.Size(130, 44)
        Me.Button_Start.TabIndex = 10
        Me.Button_Start.UseVisualStyleBackColor = True
        '
        'Label_pass
        '
        Me.Label_pass.AutoSize = True
        Me.Label_pass.BackColor = System.Drawing.Color.Transparent
        Me.Label_pass.Font = New System.Drawing.Font("Lucida Calligraphy", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_pass.Location = New System.Drawing.Point(63, 116)
        Me.Label_pass.Name = "Label_pass"
        Me.Label_pass.Size = New System.Drawing.Size(144, 31)
        Me.Label_pass.TabIndex = 9
        Me.Label_pass.Text = "Password:"
        '
        'Label_essid
        '
        Me.Label_essid.AutoSize = True
        Me.Label_essid.BackColor = System.Drawing.Color.Transparent
        Me.Label_essid.Font = New System.Drawing.Font("Lucida Calligraphy", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_essid.Location = New System.Drawing.Point(6, 64)
        Me.Label_essid.Name = "Label_essid"
        Me.Label_essid.Size = New System.Drawing.Size(210, 31)
        Me.Label_essid.TabIndex = 8
        Me.Label_essid.Text = "Hotspot Name:"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.White
        Me.TabPage2.BackgroundImage = CType(resources.GetObject("TabPage2.BackgroundImage"), System.Drawing.Image)
        Me.TabPage2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage2.Controls.Add(Me.Label1)
        Me.TabPage2.Controls.Add(Me.Label_spd)
        Me.TabPage2.Controls.Add(Me.Label_global)
        Me.TabPage2.Controls.Add(Me.Label_int_ip)
        Me.TabPage2.Controls.Add(Me.Label_down_total)
        Me.TabPage2.Controls.Add(Me.Label_Total_up)
        Me.TabPage2.Controls.Add(Me.Label_down_speed)
        Me.TabPage2.Controls.Add(Me.Label_up_speed)
        Me.TabPage2.Controls.Add(Me.TotalDLLabel)
        Me.TabPage2.Controls.Add(Me.TotalUploadLabel)
        Me.TabPage2.Controls.Add(Me.ExtIpLabel)
        Me.TabPage2.Controls.Add(Me.IpaddrLabel)
        Me.TabPage2.Controls.Add(Me.DownloadLabel)
        Me.TabPage2.Controls.Add(Me.UploadLabel)
        Me.TabPage2.Controls.Add(Me.Label_sel_intf)
        Me.TabPage2.Controls.Add(Me.NICComboBox)
        Me.TabPage2.Controls.Add(Me.PictureBox1)
        Me.TabPage2.Controls.Add(Me.Label_type)
        Me.TabPage2.Controls.Add(Me.Label_mac)
        Me.TabPage2.Controls.Add(Me.Label_ip)
        Me.TabPage2.Controls.Add(Me.Clients_ListBox)
        Me.TabPage2.Controls.Add(Me.Label_clients)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(489, 399)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Clients"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(211, 270)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(130, 16)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = "Total Data Used :"
        '
        'Label_spd
        '
        Me.Label_spd.AutoSize = True
        Me.Label_spd.BackColor = System.Drawing.Color.Transparent
        Me.Label_spd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_spd.Location = New System.Drawing.Point(3, 270)
        Me.Label_spd.Name = "Label_spd"
        Me.Label_spd.Size = New System.Drawing.Size(62, 16)
        Me.Label_spd.TabIndex = 21
        Me.Label_spd.Text = "Speed :"
        '
        'Label_global
        '
        Me.Label_global.AutoSize = True
        Me.Label_global.BackColor = System.Drawing.Color.Transparent
        Me.Label_global.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_global.Location = New System.Drawing.Point(231, 364)
        Me.Label_global.Name = "Label_global"
        Me.Label_global.Size = New System.Drawing.Size(80, 16)
        Me.Label_global.TabIndex = 20
        Me.Label_global.Text = "Global IP :"
        '
        'Label_int_ip
        '
        Me.Label_int_ip.AutoSize = True
        Me.Label_int_ip.BackColor = System.Drawing.Color.Transparent
        Me.Label_int_ip.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_int_ip.Location = New System.Drawing.Point(6, 364)
        Me.Label_int_ip.Name = "Label_int_ip"
        Me.Label_int_ip.Size = New System.Drawing.Size(72, 16)
        Me.Label_int_ip.TabIndex = 19
        Me.Label_int_ip.Text = "Local IP :"
        '
        'Label_down_total
        '
        Me.Label_down_total.AutoSize = True
        Me.Label_down_total.BackColor = System.Drawing.Color.Transparent
        Me.Label_down_total.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_down_total.Location = New System.Drawing.Point(208, 319)
        Me.Label_down_total.Name = "Label_down_total"
        Me.Label_down_total.Size = New System.Drawing.Size(103, 16)
        Me.Label_down_total.TabIndex = 18
        Me.Label_down_total.Text = "Downloaded :"
        '
        'Label_Total_up
        '
        Me.Label_Total_up.AutoSize = True
        Me.Label_Total_up.BackColor = System.Drawing.Color.Transparent
        Me.Label_Total_up.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Total_up.Location = New System.Drawing.Point(226, 295)
        Me.Label_Total_up.Name = "Label_Total_up"
        Me.Label_Total_up.Size = New System.Drawing.Size(85, 16)
        Me.Label_Total_up.TabIndex = 17
        Me.Label_Total_up.Text = "Uploaded :"
        '
        'Label_down_speed
        '
        Me.Label_down_speed.AutoSize = True
        Me.Label_down_speed.BackColor = System.Drawing.Color.Transparent
        Me.Label_down_speed.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_down_speed.Location = New System.Drawing.Point(3, 319)
        Me.Label_down_speed.Name = "Label_down_speed"
        Me.Label_down_speed.Size = New System.Drawing.Size(106, 16)
        Me.Label_down_speed.TabIndex = 16
        Me.Label_down_speed.Text = "Downloading :"
        '
        'Label_up_speed
        '
        Me.Label_up_speed.AutoSize = True
        Me.Label_up_speed.BackColor = System.Drawing.Color.Transparent
        Me.Label_up_speed.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_up_speed.Location = New System.Drawing.Point(3, 295)
        Me.Label_up_speed.Name = "Label_up_speed"
        Me.Label_up_speed.Size = New System.Drawing.Size(88, 16)
        Me.Label_up_speed.TabIndex = 15
        Me.Label_up_speed.Text = "Uploading :"
        '
        'TotalDLLabel
        '
        Me.TotalDLLabel.AutoSize = True
        Me.TotalDLLabel.BackColor = System.Drawing.Color.Transparent
        Me.TotalDLLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalDLLabel.ForeColor = System.Drawing.Color.MediumBlue
        Me.TotalDLLabel.Location = New System.Drawing.Point(356, 319)
        Me.TotalDLLabel.Name = "TotalDLLabel"
        Me.TotalDLLabel.Size = New System.Drawing.Size(111, 16)
        Me.TotalDLLabel.TabIndex = 14
        Me.TotalDLLabel.Text = "Download total"
        '
        'TotalUploadLabel
        '
        Me.TotalUploadLabel.AutoSize = True
        Me.TotalUploadLabel.BackColor = System.Drawing.Color.Transparent
        Me.TotalUploadLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalUploadLabel.ForeColor = System.Drawing.Color.AliceBlue
        Me.TotalUploadLabel.Location = New System.Drawing.Point(356, 295)
        Me.TotalUploadLabel.Name = "TotalUploadLabel"
        Me.TotalUploadLabel.Size = New System.Drawing.Size(93, 16)
        Me.TotalUploadLabel.TabIndex = 13
        Me.TotalUploadLabel.Text = "Upload total"
        '
        'ExtIpLabel
        '
        Me.ExtIpLabel.AutoSize = True
        Me.ExtIpLabel.BackColor = System.Drawing.Color.Transparent
        Me.ExtIpLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtIpLabel.Location = New System.Drawing.Point(356, 364)
        Me.ExtIpLabel.Name = "ExtIpLabel"
        Me.ExtIpLabel.Size = New System.Drawing.Size(47, 16)
        Me.ExtIpLabel.TabIndex = 12
        Me.ExtIpLabel.Text = "Ext IP"
        '
        'IpaddrLabel
        '
        Me.IpaddrLabel.AutoSize = True
        Me.IpaddrLabel.BackColor = System.Drawing.Color.Transparent
        Me.IpaddrLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IpaddrLabel.Location = New System.Drawing.Point(115, 364)
        Me.IpaddrLabel.Name = "IpaddrLabel"
        Me.IpaddrLabel.Size = New System.Drawing.Size(84, 16)
        Me.IpaddrLabel.TabIndex = 11
        Me.IpaddrLabel.Text = "IP Address"
        '
        'DownloadLabel
        '
        Me.DownloadLabel.AutoSize = True
        Me.DownloadLabel.BackColor = System.Drawing.Color.Transparent
        Me.DownloadLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DownloadLabel.ForeColor = System.Drawing.Color.Blue
        Me.DownloadLabel.Location = New System.Drawing.Point(115, 319)
        Me.DownloadLabel.Name = "DownloadLabel"
        Me.DownloadLabel.Size = New System.Drawing.Size(77, 16)
        Me.DownloadLabel.TabIndex = 10
        Me.DownloadLabel.Text = "Download"
        '
        'UploadLabel
        '
        Me.UploadLabel.AutoSize = True
        Me.UploadLabel.BackColor = System.Drawing.Color.Transparent
        Me.UploadLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UploadLabel.ForeColor = System.Drawing.Color.Azure
        Me.UploadLabel.Location = New System.Drawing.Point(118, 295)
        Me.UploadLabel.Name = "UploadLabel"
        Me.UploadLabel.Size = New System.Drawing.Size(59, 16)
        Me.UploadLabel.TabIndex = 9
        Me.UploadLabel.Text = "Upload"
        '
        'Label_sel_intf
        '
        Me.Label_sel_intf.AutoSize = True
        Me.Label_sel_intf.BackColor = System.Drawing.Color.Transparent
        Me.Label_sel_intf.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_sel_intf.Location = New System.Drawing.Point(3, 238)
        Me.Label_sel_intf.Name = "Label_sel_intf"
        Me.Label_sel_intf.Size = New System.Drawing.Size(119, 15)
        Me.Label_sel_intf.TabIndex = 8
        Me.Label_sel_intf.Text = "Select Interface : "
        '
        'NICComboBox
        '
        Me.NICComboBox.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.NICComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.NICComboBox.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.NICComboBox.FormattingEnabled = True
        Me.NICComboBox.Location = New System.Drawing.Point(140, 237)
        Me.NICComboBox.Name = "NICComboBox"
        Me.NICComboBox.Size = New System.Drawing.Size(316, 21)
        Me.NICComboBox.TabIndex = 7
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(383, 20)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(100, 37)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 6
        Me.PictureBox1.TabStop = False
        '
        'Label_type
        '
        Me.Label_type.AutoSize = True
        Me.Label_type.BackColor = System.Drawing.Color.Transparent
        Me.Label_type.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_type.Location = New System.Drawing.Point(258, 42)
        Me.Label_type.Name = "Label_type"
        Me.Label_type.Size = New System.Drawing.Size(37, 15)
        Me.Label_type.TabIndex = 5
        Me.Label_type.Text = "Type"
        '
        'Label_mac
        '
        Me.Label_mac.AutoSize = True
        Me.Label_mac.BackColor = System.Drawing.Color.Transparent
        Me.Label_mac.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_mac.Location = New System.Drawing.Point(137, 44)
        Me.Label_mac.Name = "Label_mac"
        Me.Label_mac.Size = New System.Drawing.Size(89, 15)
        Me.Label_mac.TabIndex = 4
        Me.Label_mac.Text = "Mac Address"
        '
        'Label_ip
        '
        Me.Label_ip.AutoSize = True
        Me.Label_ip.BackColor = System.Drawing.Color.Transparent
        Me.Label_ip.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_ip.Location = New System.Drawing.Point(3, 42)
        Me.Label_ip.Name = "Label_ip"
        Me.Label_ip.Size = New System.Drawing.Size(92, 15)
        Me.Label_ip.TabIndex = 3
        Me.Label_ip.Text = "Connected IP"
        '
        'Clients_ListBox
        '
        Me.Clients_ListBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Clients_ListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Clients_ListBox.FormattingEnabled = True
        Me.Clients_ListBox.Location = New System.Drawing.Point(0, 58)
        Me.Clients_ListBox.Name = "Clients_ListBox"
        Me.Clients_ListBox.Size = New System.Drawing.Size(483, 173)
        Me.Clients_ListBox.TabIndex = 2
        '
        'Label_clients
        '
        Me.Label_clients.AutoSize = True
        Me.Label_clients.BackColor = System.Drawing.Color.Transparent
        Me.Label_clients.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_clients.Location = New System.Drawing.Point(172, 3)
        Me.Label_clients.Name = "Label_clients"
        Me.Label_clients.Size = New System.Drawing.Size(123, 15)
        Me.Label_clients.TabIndex = 0
        Me.Label_clients.Text = "Connected Clients"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.Transparent
        Me.TabPage3.BackgroundImage = CType(resources.GetObject("TabPage3.BackgroundImage"), System.Drawing.Image)
        Me.TabPage3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage3.Controls.Add(Me.LinkLabel1)
        Me.TabPage3.Controls.Add(Me.LinkLabel_web)
        Me.TabPage3.Controls.Add(Me.Label_About)
        Me.TabPage3.Controls.Add(Me.RichTextBox1)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(489, 399)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "About"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.Location = New System.Drawing.Point(138, 379)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(174, 13)
        Me.LinkLabel1.TabIndex = 3
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Software List On SOFTPEDIA"
        '
        'LinkLabel_web
        '
        Me.LinkLabel_web.AutoSize = True
        Me.LinkLabel_web.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel_web.Location = New System.Drawing.Point(181, 348)
        Me.LinkLabel_web.Name = "LinkLabel_web"
        Me.LinkLabel_web.Size = New System.Drawing.Size(66, 13)
        Me.LinkLabel_web.TabIndex = 2
        Me.LinkLabel_web.TabStop = True
        Me.LinkLabel_web.Text = "Help Page"
        '
        'Label_About
        '
        Me.Label_About.AutoSize = True
        Me.Label_About.Font = New System.Drawing.Font("Rosewood Std Regular", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_About.Location = New System.Drawing.Point(135, 3)
        Me.Label_About.Name = "Label_About"
        Me.Label_About.Size = New System.Drawing.Size(211, 32)
        Me.Label_About.TabIndex = 1
        Me.Label_About.Text = "Hotspot Maker"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.Color.Gainsboro
        Me.RichTextBox1.Location = New System.Drawing.Point(1, 49)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(485, 296)
        Me.RichTextBox1.TabIndex = 0
        Me.RichTextBox1.Text = resources.GetString("RichTextBox1.Text")
        '
        'ToolTip_maker
        '
        Me.ToolTip_maker.ToolTipTitle = "Warning"
        '
        'Timer1
        '
        '
        'main_form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(485, 421)
        Me.Controls.Add(Me.Main)
        Me.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "main_form"
        Me.Text = "Simple Hotspot Maker "
        Me.Main.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Main As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Button_stop As System.Windows.Forms.Button
    Friend WithEvents RichTextBox_pass As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox_name As System.Windows.Forms.RichTextBox
    Friend WithEvents Button_Start As System.Windows.Forms.Button
    Friend WithEvents Label_pass As System.Windows.Forms.Label
    Friend WithEvents Label_essid As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents ToolTip_maker As System.Windows.Forms.ToolTip
    Friend WithEvents Label_clients As System.Windows.Forms.Label
    Friend WithEvents Clients_ListBox As System.Windows.Forms.ListBox
    Friend WithEvents Label_mac As System.Windows.Forms.Label
    Friend WithEvents Label_ip As System.Windows.Forms.Label
    Friend WithEvents Label_type As System.Windows.Forms.Label
    Friend WithEvents Label_Ip_show As System.Windows.Forms.Label
    Friend WithEvents Label_hotspotip As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label_About As System.Windows.Forms.Label
    Friend WithEvents LinkLabel_web As System.Windows.Forms.LinkLabel
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label_internet As System.Windows.Forms.Label
    Friend WithEvents Label_sign As System.Windows.Forms.Label
    Friend WithEvents Label_status As System.Windows.Forms.Label
    Friend WithEvents NICComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label_sel_intf As System.Windows.Forms.Label
    Friend WithEvents DownloadLabel As System.Windows.Forms.Label
    Friend WithEvents UploadLabel As System.Windows.Forms.Label
    Friend WithEvents IpaddrLabel As System.Windows.Forms.Label
    Friend WithEvents ExtIpLabel As System.Windows.Forms.Label
    Friend WithEvents TotalUploadLabel As System.Windows.Forms.Label
    Friend WithEvents TotalDLLabel As System.Windows.Forms.Label
    Friend WithEvents Label_down_speed As System.Windows.Forms.Label
    Friend WithEvents Label_up_speed As System.Windows.Forms.Label
    Friend WithEvents Label_down_total As System.Windows.Forms.Label
    Friend WithEvents Label_Total_up As System.Windows.Forms.Label
    Friend WithEvents Label_global As System.Windows.Forms.Label
    Friend WithEvents Label_int_ip As System.Windows.Forms.Label
    Friend WithEvents Label_spd As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel

End Class
