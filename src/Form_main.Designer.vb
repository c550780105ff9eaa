<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_main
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_main))
        Me.ListView2 = New System.Windows.Forms.ListView
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label21 = New System.Windows.Forms.Label
        Me.CheckBox_max = New System.Windows.Forms.CheckBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.CheckBox_unbanip = New System.Windows.Forms.CheckBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.CheckBox_rcon = New System.Windows.Forms.CheckBox
        Me.CheckBox_adminlist = New System.Windows.Forms.CheckBox
        Me.CheckBox_chat = New System.Windows.Forms.CheckBox
        Me.CheckBox_ban = New System.Windows.Forms.CheckBox
        Me.CheckBox_badcmd = New System.Windows.Forms.CheckBox
        Me.CheckBox_kick = New System.Windows.Forms.CheckBox
        Me.CheckBox_timelimit = New System.Windows.Forms.CheckBox
        Me.CheckBox_fraglimit = New System.Windows.Forms.CheckBox
        Me.CheckBox_gametype = New System.Windows.Forms.CheckBox
        Me.CheckBox_restart = New System.Windows.Forms.CheckBox
        Me.CheckBox_maps = New System.Windows.Forms.CheckBox
        Me.CheckBox_proctected = New System.Windows.Forms.CheckBox
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Label7 = New System.Windows.Forms.Label
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.Label_adminname = New System.Windows.Forms.Label
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'ListView2
        '
        Me.ListView2.AutoArrange = False
        Me.ListView2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView2.FullRowSelect = True
        Me.ListView2.GridLines = True
        Me.ListView2.HideSelection = False
        Me.ListView2.LabelWrap = False
        Me.ListView2.Location = New System.Drawing.Point(12, 78)
        Me.ListView2.MultiSelect = False
        Me.ListView2.Name = "ListView2"
        Me.ListView2.Size = New System.Drawing.Size(286, 425)
        Me.ListView2.TabIndex = 2
        Me.ListView2.UseCompatibleStateImageBehavior = False
        Me.ListView2.View = System.Windows.Forms.View.Details
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(134, 12)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(112, 24)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Load admins.ini file"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 62)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(132, 12)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "List of Admins / Trustees"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(258, 12)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(112, 24)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Save admins.ini file"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label21)
        Me.Panel1.Controls.Add(Me.CheckBox_max)
        Me.Panel1.Controls.Add(Me.Label19)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.CheckBox_unbanip)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.CheckBox_rcon)
        Me.Panel1.Controls.Add(Me.CheckBox_adminlist)
        Me.Panel1.Controls.Add(Me.CheckBox_chat)
        Me.Panel1.Controls.Add(Me.CheckBox_ban)
        Me.Panel1.Controls.Add(Me.CheckBox_badcmd)
        Me.Panel1.Controls.Add(Me.CheckBox_kick)
        Me.Panel1.Controls.Add(Me.CheckBox_timelimit)
        Me.Panel1.Controls.Add(Me.CheckBox_fraglimit)
        Me.Panel1.Controls.Add(Me.CheckBox_gametype)
        Me.Panel1.Controls.Add(Me.CheckBox_restart)
        Me.Panel1.Controls.Add(Me.CheckBox_maps)
        Me.Panel1.Controls.Add(Me.CheckBox_proctected)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Location = New System.Drawing.Point(304, 78)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(529, 452)
        Me.Panel1.TabIndex = 12
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(333, 482)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(19, 27)
        Me.Label21.TabIndex = 22
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckBox_max
        '
        Me.CheckBox_max.AutoSize = True
        Me.CheckBox_max.Location = New System.Drawing.Point(19, 365)
        Me.CheckBox_max.Name = "CheckBox_max"
        Me.CheckBox_max.Size = New System.Drawing.Size(79, 17)
        Me.CheckBox_max.TabIndex = 31
        Me.CheckBox_max.Text = "Max Rights"
        Me.CheckBox_max.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(275, 367)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(128, 12)
        Me.Label19.TabIndex = 32
        Me.Label19.Text = "Gives player MAX level rights"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(275, 242)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(230, 12)
        Me.Label8.TabIndex = 30
        Me.Label8.Text = "ad_unbanip / ad_listips / ad_unbanname / ad_listnames"
        '
        'CheckBox_unbanip
        '
        Me.CheckBox_unbanip.AutoSize = True
        Me.CheckBox_unbanip.Location = New System.Drawing.Point(15, 242)
        Me.CheckBox_unbanip.Name = "CheckBox_unbanip"
        Me.CheckBox_unbanip.Size = New System.Drawing.Size(164, 17)
        Me.CheckBox_unbanip.TabIndex = 15
        Me.CheckBox_unbanip.Text = "Can unban players IP / name"
        Me.CheckBox_unbanip.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(275, 311)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(38, 12)
        Me.Label18.TabIndex = 27
        Me.Label18.Text = "ad_rcon"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(275, 289)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(62, 12)
        Me.Label17.TabIndex = 26
        Me.Label17.Text = "ad_listadmins"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(275, 265)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(231, 12)
        Me.Label16.TabIndex = 25
        Me.Label16.Text = "ad_chatfilteradd / ad_chatfilterremove / ad_listchatfilter"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(275, 219)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(210, 12)
        Me.Label15.TabIndex = 24
        Me.Label15.Text = "ad_banip / ad_listips / ad_banname / ad_listnames"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(275, 196)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(0, 13)
        Me.Label14.TabIndex = 23
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(275, 173)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(98, 12)
        Me.Label13.TabIndex = 22
        Me.Label13.Text = "ad_kick / ad_clientkick"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(275, 151)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(55, 12)
        Me.Label12.TabIndex = 21
        Me.Label12.Text = "ad_timelimit"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(275, 127)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(53, 12)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "ad_fraglimit"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(275, 104)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(61, 12)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "ad_gametype"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(275, 81)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(47, 12)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "ad_restart"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(275, 58)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(38, 12)
        Me.Label6.TabIndex = 17
        Me.Label6.Text = "ad_map"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(275, 36)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(125, 12)
        Me.Label5.TabIndex = 16
        Me.Label5.Text = "ad_say / ad_sayp / ad_status"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(125, 426)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(70, 21)
        Me.Button4.TabIndex = 20
        Me.Button4.Text = "deselect all"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(49, 426)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(70, 21)
        Me.Button3.TabIndex = 19
        Me.Button3.Text = "select all"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'CheckBox_rcon
        '
        Me.CheckBox_rcon.AutoSize = True
        Me.CheckBox_rcon.Location = New System.Drawing.Point(15, 311)
        Me.CheckBox_rcon.Name = "CheckBox_rcon"
        Me.CheckBox_rcon.Size = New System.Drawing.Size(203, 17)
        Me.CheckBox_rcon.TabIndex = 18
        Me.CheckBox_rcon.Text = "Has full access to any rcon command"
        Me.CheckBox_rcon.UseVisualStyleBackColor = True
        '
        'CheckBox_adminlist
        '
        Me.CheckBox_adminlist.AutoSize = True
        Me.CheckBox_adminlist.Location = New System.Drawing.Point(15, 288)
        Me.CheckBox_adminlist.Name = "CheckBox_adminlist"
        Me.CheckBox_adminlist.Size = New System.Drawing.Size(179, 17)
        Me.CheckBox_adminlist.TabIndex = 17
        Me.CheckBox_adminlist.Text = "Can view list of admins (in-game)"
        Me.CheckBox_adminlist.UseVisualStyleBackColor = True
        '
        'CheckBox_chat
        '
        Me.CheckBox_chat.AutoSize = True
        Me.CheckBox_chat.Location = New System.Drawing.Point(15, 265)
        Me.CheckBox_chat.Name = "CheckBox_chat"
        Me.CheckBox_chat.Size = New System.Drawing.Size(230, 17)
        Me.CheckBox_chat.TabIndex = 16
        Me.CheckBox_chat.Text = "Can add / remove bad words from chatfilter"
        Me.CheckBox_chat.UseVisualStyleBackColor = True
        '
        'CheckBox_ban
        '
        Me.CheckBox_ban.AutoSize = True
        Me.CheckBox_ban.Location = New System.Drawing.Point(15, 219)
        Me.CheckBox_ban.Name = "CheckBox_ban"
        Me.CheckBox_ban.Size = New System.Drawing.Size(152, 17)
        Me.CheckBox_ban.TabIndex = 14
        Me.CheckBox_ban.Text = "Can ban players IP / name"
        Me.CheckBox_ban.UseVisualStyleBackColor = True
        '
        'CheckBox_badcmd
        '
        Me.CheckBox_badcmd.AutoSize = True
        Me.CheckBox_badcmd.Location = New System.Drawing.Point(15, 196)
        Me.CheckBox_badcmd.Name = "CheckBox_badcmd"
        Me.CheckBox_badcmd.Size = New System.Drawing.Size(235, 17)
        Me.CheckBox_badcmd.TabIndex = 13
        Me.CheckBox_badcmd.Text = "Can use bad commands (for debug purpose)"
        Me.CheckBox_badcmd.UseVisualStyleBackColor = True
        '
        'CheckBox_kick
        '
        Me.CheckBox_kick.AutoSize = True
        Me.CheckBox_kick.Location = New System.Drawing.Point(15, 173)
        Me.CheckBox_kick.Name = "CheckBox_kick"
        Me.CheckBox_kick.Size = New System.Drawing.Size(104, 17)
        Me.CheckBox_kick.TabIndex = 12
        Me.CheckBox_kick.Text = "Can kick players"
        Me.CheckBox_kick.UseVisualStyleBackColor = True
        '
        'CheckBox_timelimit
        '
        Me.CheckBox_timelimit.AutoSize = True
        Me.CheckBox_timelimit.Location = New System.Drawing.Point(15, 150)
        Me.CheckBox_timelimit.Name = "CheckBox_timelimit"
        Me.CheckBox_timelimit.Size = New System.Drawing.Size(126, 17)
        Me.CheckBox_timelimit.TabIndex = 11
        Me.CheckBox_timelimit.Text = "Can change time limit"
        Me.CheckBox_timelimit.UseVisualStyleBackColor = True
        '
        'CheckBox_fraglimit
        '
        Me.CheckBox_fraglimit.AutoSize = True
        Me.CheckBox_fraglimit.Location = New System.Drawing.Point(15, 127)
        Me.CheckBox_fraglimit.Name = "CheckBox_fraglimit"
        Me.CheckBox_fraglimit.Size = New System.Drawing.Size(125, 17)
        Me.CheckBox_fraglimit.TabIndex = 10
        Me.CheckBox_fraglimit.Text = "Can change frag limit"
        Me.CheckBox_fraglimit.UseVisualStyleBackColor = True
        '
        'CheckBox_gametype
        '
        Me.CheckBox_gametype.AutoSize = True
        Me.CheckBox_gametype.Location = New System.Drawing.Point(15, 104)
        Me.CheckBox_gametype.Name = "CheckBox_gametype"
        Me.CheckBox_gametype.Size = New System.Drawing.Size(133, 17)
        Me.CheckBox_gametype.TabIndex = 9
        Me.CheckBox_gametype.Text = "Can change gametype"
        Me.CheckBox_gametype.UseVisualStyleBackColor = True
        '
        'CheckBox_restart
        '
        Me.CheckBox_restart.AutoSize = True
        Me.CheckBox_restart.Location = New System.Drawing.Point(15, 81)
        Me.CheckBox_restart.Name = "CheckBox_restart"
        Me.CheckBox_restart.Size = New System.Drawing.Size(124, 17)
        Me.CheckBox_restart.TabIndex = 8
        Me.CheckBox_restart.Text = "Can restart the game"
        Me.CheckBox_restart.UseVisualStyleBackColor = True
        '
        'CheckBox_maps
        '
        Me.CheckBox_maps.AutoSize = True
        Me.CheckBox_maps.Location = New System.Drawing.Point(15, 58)
        Me.CheckBox_maps.Name = "CheckBox_maps"
        Me.CheckBox_maps.Size = New System.Drawing.Size(112, 17)
        Me.CheckBox_maps.TabIndex = 7
        Me.CheckBox_maps.Text = "Can change maps"
        Me.CheckBox_maps.UseVisualStyleBackColor = True
        '
        'CheckBox_proctected
        '
        Me.CheckBox_proctected.AutoSize = True
        Me.CheckBox_proctected.Location = New System.Drawing.Point(15, 35)
        Me.CheckBox_proctected.Name = "CheckBox_proctected"
        Me.CheckBox_proctected.Size = New System.Drawing.Size(122, 17)
        Me.CheckBox_proctected.TabIndex = 6
        Me.CheckBox_proctected.Text = "Can message server"
        Me.ToolTip1.SetToolTip(Me.CheckBox_proctected, "Only this admin can use his name in-game")
        Me.CheckBox_proctected.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Silver
        Me.Panel3.Controls.Add(Me.Label4)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(527, 26)
        Me.Panel3.TabIndex = 28
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(276, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(121, 12)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "the in-game commands"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(35, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(84, 12)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "allow / disallow"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(320, 61)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(207, 12)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "Rights for the selected Admin / Trustee:"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Panel2.Controls.Add(Me.PictureBox1)
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(369, 49)
        Me.Panel2.TabIndex = 14
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(20, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(346, 48)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(71, 510)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(48, 20)
        Me.Button5.TabIndex = 3
        Me.Button5.Text = "add"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(125, 510)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(48, 20)
        Me.Button6.TabIndex = 4
        Me.Button6.Text = "edit"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(179, 510)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(60, 20)
        Me.Button7.TabIndex = 5
        Me.Button7.Text = "remove"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(30, 545)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(502, 39)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = resources.GetString("Label7.Text")
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Label_adminname
        '
        Me.Label_adminname.AutoSize = True
        Me.Label_adminname.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_adminname.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_adminname.Location = New System.Drawing.Point(546, 61)
        Me.Label_adminname.Name = "Label_adminname"
        Me.Label_adminname.Size = New System.Drawing.Size(11, 13)
        Me.Label_adminname.TabIndex = 20
        Me.Label_adminname.Text = "-"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.ForeColor = System.Drawing.Color.Gainsboro
        Me.ToolStripStatusLabel1.Margin = New System.Windows.Forms.Padding(0, 3, 10, 2)
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(339, 17)
        Me.ToolStripStatusLabel1.Text = "copyright © cyveRex Development - Moh:AA Reborn Patch 1.12 "
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.IsLink = True
        Me.ToolStripStatusLabel2.LinkColor = System.Drawing.Color.White
        Me.ToolStripStatusLabel2.Margin = New System.Windows.Forms.Padding(10, 3, 0, 2)
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(87, 17)
        Me.ToolStripStatusLabel2.Text = "www.cyverex.example"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.Color.Black
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 596)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.StatusStrip1.Size = New System.Drawing.Size(845, 22)
        Me.StatusStrip1.TabIndex = 19
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'Panel4
        '
        Me.Panel4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(61, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.Panel4.Controls.Add(Me.Button1)
        Me.Panel4.Controls.Add(Me.Button2)
        Me.Panel4.Location = New System.Drawing.Point(366, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(489, 49)
        Me.Panel4.TabIndex = 2
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(603, 532)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(198, 64)
        Me.Label20.TabIndex = 21
        Me.Label20.Text = "This Version is Compatible with Reborn 3.5.1 and above"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Image = My.Resources.Resources.pe
        Me.Label22.Location = New System.Drawing.Point(791, 543)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(42, 43)
        Me.Label22.TabIndex = 22
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Form_main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(845, 618)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Label_adminname)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ListView2)
        Me.Controls.Add(Me.Panel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "mohaa patch 1.12 - admins.ini file editor"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ListView2 As System.Windows.Forms.ListView
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox_rcon As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_adminlist As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_chat As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_ban As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_badcmd As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_kick As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_timelimit As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_fraglimit As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_gametype As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_restart As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_maps As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_proctected As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_unbanip As System.Windows.Forms.CheckBox
    Friend WithEvents Label_adminname As System.Windows.Forms.Label
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox_max As System.Windows.Forms.CheckBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label

End Class
