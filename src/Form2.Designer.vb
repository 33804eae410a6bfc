<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.miCompleteReset = New System.Windows.Forms.ToolStripMenuItem()
        Me.CompleteResetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.miPurgeProfiles = New System.Windows.Forms.ToolStripMenuItem()
        Me.PurgeProfiles = New System.Windows.Forms.ToolStripMenuItem()
        Me.miPurgeIRCProfiles = New System.Windows.Forms.ToolStripMenuItem()
        Me.PurgeIRC = New System.Windows.Forms.ToolStripMenuItem()
        Me.miPurgeGamesList = New System.Windows.Forms.ToolStripMenuItem()
        Me.PurgeGames = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblNick = New System.Windows.Forms.Label()
        Me.lblPort = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblPath = New System.Windows.Forms.Label()
        Me.lblPass = New System.Windows.Forms.Label()
        Me.lblCommands = New System.Windows.Forms.Label()
        Me.UseAtYourOwnRiskToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.miClearDefaultFields = New System.Windows.Forms.ToolStripMenuItem()
        Me.pbDeleteServerProfile = New System.Windows.Forms.PictureBox()
        Me.btnLaunchSP = New System.Windows.Forms.Button()
        Me.lblProfile = New System.Windows.Forms.Label()
        Me.ClearSavedFormDataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblIP = New System.Windows.Forms.Label()
        Me.pbSaveAsNewServerProfile = New System.Windows.Forms.PictureBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnConnect = New System.Windows.Forms.Button()
        Me.pbEditServerProfile = New System.Windows.Forms.PictureBox()
        Me.miClearProfile = New System.Windows.Forms.ToolStripMenuItem()
        Me.miClose2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.miClose1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Separator1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.miShowPostLaunchApp = New System.Windows.Forms.ToolStripMenuItem()
        Me.miSetPostLaunchApp = New System.Windows.Forms.ToolStripMenuItem()
        Me.miEnablePostLaunchApp = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConfigurePostlaunchApplicationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.miShowPreLaunchApp = New System.Windows.Forms.ToolStripMenuItem()
        Me.miSetPreLaunchApp = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConfigurePrelaunchApplicationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.miEnablePreLaunchApp = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.miConfigureGameOptions = New System.Windows.Forms.ToolStripMenuItem()
        Me.Separator2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.miOpenGameFolder = New System.Windows.Forms.ToolStripMenuItem()
        Me.miAuth = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ResetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.cbProfile = New System.Windows.Forms.ComboBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.MaskedTextBox1 = New System.Windows.Forms.MaskedTextBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.ALLMENUSWILLGOAWAYToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.pbDeleteServerProfile, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbSaveAsNewServerProfile, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.pbEditServerProfile, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'miCompleteReset
        '
        Me.miCompleteReset.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.miCompleteReset.ForeColor = System.Drawing.Color.Black
        Me.miCompleteReset.Name = "miCompleteReset"
        Me.miCompleteReset.Size = New System.Drawing.Size(204, 22)
        Me.miCompleteReset.Text = "Confirm Complete Reset"
        '
        'CompleteResetToolStripMenuItem
        '
        Me.CompleteResetToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.CompleteResetToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.miCompleteReset})
        Me.CompleteResetToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.CompleteResetToolStripMenuItem.Name = "CompleteResetToolStripMenuItem"
        Me.CompleteResetToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.CompleteResetToolStripMenuItem.Text = "Complete Reset"
        '
        'miPurgeProfiles
        '
        Me.miPurgeProfiles.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.miPurgeProfiles.ForeColor = System.Drawing.Color.Black
        Me.miPurgeProfiles.Name = "miPurgeProfiles"
        Me.miPurgeProfiles.Size = New System.Drawing.Size(228, 22)
        Me.miPurgeProfiles.Text = "Confirm Purge Saved Profiles"
        '
        'PurgeProfiles
        '
        Me.PurgeProfiles.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.PurgeProfiles.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.miPurgeProfiles})
        Me.PurgeProfiles.ForeColor = System.Drawing.Color.Black
        Me.PurgeProfiles.Name = "PurgeProfiles"
        Me.PurgeProfiles.Size = New System.Drawing.Size(189, 22)
        Me.PurgeProfiles.Text = "Purge Saved Profiles"
        '
        'miPurgeIRCProfiles
        '
        Me.miPurgeIRCProfiles.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.miPurgeIRCProfiles.ForeColor = System.Drawing.Color.Black
        Me.miPurgeIRCProfiles.Name = "miPurgeIRCProfiles"
        Me.miPurgeIRCProfiles.Size = New System.Drawing.Size(236, 22)
        Me.miPurgeIRCProfiles.Text = "Confirm Purge IRC Profiles List"
        '
        'PurgeIRC
        '
        Me.PurgeIRC.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.PurgeIRC.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.miPurgeIRCProfiles})
        Me.PurgeIRC.ForeColor = System.Drawing.Color.Black
        Me.PurgeIRC.Name = "PurgeIRC"
        Me.PurgeIRC.Size = New System.Drawing.Size(189, 22)
        Me.PurgeIRC.Text = "Purge IRC Profiles List"
        '
        'miPurgeGamesList
        '
        Me.miPurgeGamesList.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.miPurgeGamesList.ForeColor = System.Drawing.Color.Black
        Me.miPurgeGamesList.Name = "miPurgeGamesList"
        Me.miPurgeGamesList.Size = New System.Drawing.Size(212, 22)
        Me.miPurgeGamesList.Text = "Confirm Purge Games List"
        '
        'PurgeGames
        '
        Me.PurgeGames.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.PurgeGames.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.miPurgeGamesList})
        Me.PurgeGames.ForeColor = System.Drawing.Color.Black
        Me.PurgeGames.Name = "PurgeGames"
        Me.PurgeGames.Size = New System.Drawing.Size(189, 22)
        Me.PurgeGames.Text = "Purge Games List"
        '
        'lblNick
        '
        Me.lblNick.AutoSize = True
        Me.lblNick.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNick.ForeColor = System.Drawing.Color.Khaki
        Me.lblNick.Location = New System.Drawing.Point(94, 22)
        Me.lblNick.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblNick.Name = "lblNick"
        Me.lblNick.Size = New System.Drawing.Size(83, 20)
        Me.lblNick.TabIndex = 99
        Me.lblNick.Text = "Nickname:"
        '
        'lblPort
        '
        Me.lblPort.AutoSize = True
        Me.lblPort.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPort.ForeColor = System.Drawing.Color.Khaki
        Me.lblPort.Location = New System.Drawing.Point(85, 102)
        Me.lblPort.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblPort.Name = "lblPort"
        Me.lblPort.Size = New System.Drawing.Size(92, 20)
        Me.lblPort.TabIndex = 99
        Me.lblPort.Text = "Server Port:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Khaki
        Me.Label1.Location = New System.Drawing.Point(88, 142)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(89, 20)
        Me.Label1.TabIndex = 99
        Me.Label1.Text = "IRC Profile:"
        '
        'lblPath
        '
        Me.lblPath.AutoSize = True
        Me.lblPath.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPath.ForeColor = System.Drawing.Color.Khaki
        Me.lblPath.Location = New System.Drawing.Point(67, 62)
        Me.lblPath.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblPath.Name = "lblPath"
        Me.lblPath.Size = New System.Drawing.Size(110, 20)
        Me.lblPath.TabIndex = 99
        Me.lblPath.Text = "Game or Mod:"
        '
        'lblPass
        '
        Me.lblPass.AutoSize = True
        Me.lblPass.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPass.ForeColor = System.Drawing.Color.Khaki
        Me.lblPass.Location = New System.Drawing.Point(45, 42)
        Me.lblPass.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblPass.Name = "lblPass"
        Me.lblPass.Size = New System.Drawing.Size(132, 20)
        Me.lblPass.TabIndex = 99
        Me.lblPass.Text = "Server Password:"
        '
        'lblCommands
        '
        Me.lblCommands.AutoSize = True
        Me.lblCommands.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommands.ForeColor = System.Drawing.Color.Khaki
        Me.lblCommands.Location = New System.Drawing.Point(9, 122)
        Me.lblCommands.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblCommands.Name = "lblCommands"
        Me.lblCommands.Size = New System.Drawing.Size(168, 20)
        Me.lblCommands.TabIndex = 99
        Me.lblCommands.Text = "Additional Commands:"
        '
        'UseAtYourOwnRiskToolStripMenuItem
        '
        Me.UseAtYourOwnRiskToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UseAtYourOwnRiskToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PurgeGames, Me.PurgeIRC, Me.PurgeProfiles, Me.CompleteResetToolStripMenuItem})
        Me.UseAtYourOwnRiskToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.UseAtYourOwnRiskToolStripMenuItem.Name = "UseAtYourOwnRiskToolStripMenuItem"
        Me.UseAtYourOwnRiskToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.UseAtYourOwnRiskToolStripMenuItem.Text = "Use at your own risk"
        '
        'miClearDefaultFields
        '
        Me.miClearDefaultFields.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.miClearDefaultFields.ForeColor = System.Drawing.Color.Black
        Me.miClearDefaultFields.Name = "miClearDefaultFields"
        Me.miClearDefaultFields.Size = New System.Drawing.Size(182, 22)
        Me.miClearDefaultFields.Text = "Confirm Reset Fields"
        '
        'pbDeleteServerProfile
        '
        Me.pbDeleteServerProfile.Image = My.Resources.Resources.remove2
        Me.pbDeleteServerProfile.Location = New System.Drawing.Point(417, 42)
        Me.pbDeleteServerProfile.Name = "pbDeleteServerProfile"
        Me.pbDeleteServerProfile.Size = New System.Drawing.Size(30, 28)
        Me.pbDeleteServerProfile.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbDeleteServerProfile.TabIndex = 113
        Me.pbDeleteServerProfile.TabStop = False
        '
        'btnLaunchSP
        '
        Me.btnLaunchSP.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.btnLaunchSP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLaunchSP.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLaunchSP.ForeColor = System.Drawing.Color.Khaki
        Me.btnLaunchSP.Location = New System.Drawing.Point(259, 188)
        Me.btnLaunchSP.Margin = New System.Windows.Forms.Padding(2)
        Me.btnLaunchSP.Name = "btnLaunchSP"
        Me.btnLaunchSP.Size = New System.Drawing.Size(156, 56)
        Me.btnLaunchSP.TabIndex = 105
        Me.btnLaunchSP.Text = "Launch Single Player"
        Me.btnLaunchSP.UseVisualStyleBackColor = False
        '
        'lblProfile
        '
        Me.lblProfile.AutoSize = True
        Me.lblProfile.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProfile.ForeColor = System.Drawing.Color.Khaki
        Me.lblProfile.Location = New System.Drawing.Point(20, 20)
        Me.lblProfile.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblProfile.Name = "lblProfile"
        Me.lblProfile.Size = New System.Drawing.Size(98, 17)
        Me.lblProfile.TabIndex = 108
        Me.lblProfile.Text = "Server Profile:"
        '
        'ClearSavedFormDataToolStripMenuItem
        '
        Me.ClearSavedFormDataToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.ClearSavedFormDataToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.miClearDefaultFields})
        Me.ClearSavedFormDataToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.ClearSavedFormDataToolStripMenuItem.Name = "ClearSavedFormDataToolStripMenuItem"
        Me.ClearSavedFormDataToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.ClearSavedFormDataToolStripMenuItem.Text = "Reset Fields"
        '
        'lblIP
        '
        Me.lblIP.AutoSize = True
        Me.lblIP.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIP.ForeColor = System.Drawing.Color.Khaki
        Me.lblIP.Location = New System.Drawing.Point(3, 82)
        Me.lblIP.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblIP.Name = "lblIP"
        Me.lblIP.Size = New System.Drawing.Size(174, 20)
        Me.lblIP.TabIndex = 99
        Me.lblIP.Text = "Server IP or Hostname:"
        '
        'pbSaveAsNewServerProfile
        '
        Me.pbSaveAsNewServerProfile.Image = My.Resources.Resources.add
        Me.pbSaveAsNewServerProfile.Location = New System.Drawing.Point(387, 42)
        Me.pbSaveAsNewServerProfile.Name = "pbSaveAsNewServerProfile"
        Me.pbSaveAsNewServerProfile.Size = New System.Drawing.Size(30, 28)
        Me.pbSaveAsNewServerProfile.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbSaveAsNewServerProfile.TabIndex = 112
        Me.pbSaveAsNewServerProfile.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.lblNick)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.lblPath)
        Me.GroupBox1.Controls.Add(Me.lblPass)
        Me.GroupBox1.Controls.Add(Me.lblCommands)
        Me.GroupBox1.Controls.Add(Me.lblPort)
        Me.GroupBox1.Controls.Add(Me.lblIP)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Khaki
        Me.GroupBox1.Location = New System.Drawing.Point(23, 90)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(548, 176)
        Me.GroupBox1.TabIndex = 109
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Connection Properties:"
        '
        'btnConnect
        '
        Me.btnConnect.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.btnConnect.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnConnect.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnConnect.ForeColor = System.Drawing.Color.Khaki
        Me.btnConnect.Location = New System.Drawing.Point(23, 287)
        Me.btnConnect.Margin = New System.Windows.Forms.Padding(2)
        Me.btnConnect.Name = "btnConnect"
        Me.btnConnect.Size = New System.Drawing.Size(165, 56)
        Me.btnConnect.TabIndex = 104
        Me.btnConnect.Text = "Connect"
        Me.btnConnect.UseVisualStyleBackColor = False
        '
        'pbEditServerProfile
        '
        Me.pbEditServerProfile.Image = My.Resources.Resources.dots
        Me.pbEditServerProfile.Location = New System.Drawing.Point(447, 42)
        Me.pbEditServerProfile.Name = "pbEditServerProfile"
        Me.pbEditServerProfile.Size = New System.Drawing.Size(30, 28)
        Me.pbEditServerProfile.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbEditServerProfile.TabIndex = 114
        Me.pbEditServerProfile.TabStop = False
        '
        'miClearProfile
        '
        Me.miClearProfile.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.miClearProfile.ForeColor = System.Drawing.Color.Black
        Me.miClearProfile.Name = "miClearProfile"
        Me.miClearProfile.Size = New System.Drawing.Size(213, 22)
        Me.miClearProfile.Text = "Clear Saved Default Profile"
        '
        'miClose2
        '
        Me.miClose2.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.miClose2.ForeColor = System.Drawing.Color.Black
        Me.miClose2.Name = "miClose2"
        Me.miClose2.Size = New System.Drawing.Size(261, 22)
        Me.miClose2.Text = "Close After Launching Single Player"
        '
        'miClose1
        '
        Me.miClose1.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.miClose1.ForeColor = System.Drawing.Color.Black
        Me.miClose1.Name = "miClose1"
        Me.miClose1.Size = New System.Drawing.Size(261, 22)
        Me.miClose1.Text = "Close After Connecting To Server"
        '
        'Separator1
        '
        Me.Separator1.AutoSize = False
        Me.Separator1.BackColor = System.Drawing.Color.Black
        Me.Separator1.Name = "Separator1"
        Me.Separator1.Size = New System.Drawing.Size(261, 1)
        '
        'miShowPostLaunchApp
        '
        Me.miShowPostLaunchApp.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.miShowPostLaunchApp.ForeColor = System.Drawing.Color.Black
        Me.miShowPostLaunchApp.Name = "miShowPostLaunchApp"
        Me.miShowPostLaunchApp.Size = New System.Drawing.Size(237, 22)
        Me.miShowPostLaunchApp.Text = "(Post-launch Application Path)"
        Me.miShowPostLaunchApp.ToolTipText = "Click here to remove application entry."
        '
        'miSetPostLaunchApp
        '
        Me.miSetPostLaunchApp.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.miSetPostLaunchApp.ForeColor = System.Drawing.Color.Black
        Me.miSetPostLaunchApp.Name = "miSetPostLaunchApp"
        Me.miSetPostLaunchApp.Size = New System.Drawing.Size(237, 22)
        Me.miSetPostLaunchApp.Text = "Select Application"
        '
        'miEnablePostLaunchApp
        '
        Me.miEnablePostLaunchApp.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.miEnablePostLaunchApp.ForeColor = System.Drawing.Color.Black
        Me.miEnablePostLaunchApp.Name = "miEnablePostLaunchApp"
        Me.miEnablePostLaunchApp.Size = New System.Drawing.Size(237, 22)
        Me.miEnablePostLaunchApp.Text = "Enable"
        '
        'ConfigurePostlaunchApplicationToolStripMenuItem
        '
        Me.ConfigurePostlaunchApplicationToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.ConfigurePostlaunchApplicationToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.miEnablePostLaunchApp, Me.miSetPostLaunchApp, Me.miShowPostLaunchApp})
        Me.ConfigurePostlaunchApplicationToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConfigurePostlaunchApplicationToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.ConfigurePostlaunchApplicationToolStripMenuItem.Name = "ConfigurePostlaunchApplicationToolStripMenuItem"
        Me.ConfigurePostlaunchApplicationToolStripMenuItem.Size = New System.Drawing.Size(261, 22)
        Me.ConfigurePostlaunchApplicationToolStripMenuItem.Text = "Configure Post-launch Application"
        '
        'miShowPreLaunchApp
        '
        Me.miShowPreLaunchApp.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.miShowPreLaunchApp.ForeColor = System.Drawing.Color.Black
        Me.miShowPreLaunchApp.Name = "miShowPreLaunchApp"
        Me.miShowPreLaunchApp.Size = New System.Drawing.Size(231, 22)
        Me.miShowPreLaunchApp.Text = "(Pre-launch Application Path)"
        Me.miShowPreLaunchApp.ToolTipText = "Click here to remove application entry."
        '
        'miSetPreLaunchApp
        '
        Me.miSetPreLaunchApp.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.miSetPreLaunchApp.ForeColor = System.Drawing.Color.Black
        Me.miSetPreLaunchApp.Name = "miSetPreLaunchApp"
        Me.miSetPreLaunchApp.Size = New System.Drawing.Size(231, 22)
        Me.miSetPreLaunchApp.Text = "Select Application"
        '
        'ConfigurePrelaunchApplicationToolStripMenuItem
        '
        Me.ConfigurePrelaunchApplicationToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.ConfigurePrelaunchApplicationToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.miEnablePreLaunchApp, Me.miSetPreLaunchApp, Me.miShowPreLaunchApp})
        Me.ConfigurePrelaunchApplicationToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.ConfigurePrelaunchApplicationToolStripMenuItem.Name = "ConfigurePrelaunchApplicationToolStripMenuItem"
        Me.ConfigurePrelaunchApplicationToolStripMenuItem.Size = New System.Drawing.Size(261, 22)
        Me.ConfigurePrelaunchApplicationToolStripMenuItem.Text = "Configure Pre-launch Application"
        '
        'miEnablePreLaunchApp
        '
        Me.miEnablePreLaunchApp.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.miEnablePreLaunchApp.ForeColor = System.Drawing.Color.Black
        Me.miEnablePreLaunchApp.Name = "miEnablePreLaunchApp"
        Me.miEnablePreLaunchApp.Size = New System.Drawing.Size(231, 22)
        Me.miEnablePreLaunchApp.Text = "Enable"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ConfigurePrelaunchApplicationToolStripMenuItem, Me.ConfigurePostlaunchApplicationToolStripMenuItem, Me.Separator1, Me.miClose1, Me.miClose2, Me.miConfigureGameOptions, Me.Separator2, Me.miOpenGameFolder, Me.miAuth})
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.OptionsToolStripMenuItem.Text = "Options"
        '
        'miConfigureGameOptions
        '
        Me.miConfigureGameOptions.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.miConfigureGameOptions.ForeColor = System.Drawing.Color.Black
        Me.miConfigureGameOptions.Name = "miConfigureGameOptions"
        Me.miConfigureGameOptions.Size = New System.Drawing.Size(261, 22)
        Me.miConfigureGameOptions.Text = "Configure Game Options"
        '
        'Separator2
        '
        Me.Separator2.AutoSize = False
        Me.Separator2.BackColor = System.Drawing.Color.Black
        Me.Separator2.Name = "Separator2"
        Me.Separator2.Size = New System.Drawing.Size(261, 1)
        '
        'miOpenGameFolder
        '
        Me.miOpenGameFolder.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.miOpenGameFolder.ForeColor = System.Drawing.Color.Black
        Me.miOpenGameFolder.Name = "miOpenGameFolder"
        Me.miOpenGameFolder.Size = New System.Drawing.Size(261, 22)
        Me.miOpenGameFolder.Text = "Open Selected Game's Folder"
        '
        'miAuth
        '
        Me.miAuth.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.miAuth.ForeColor = System.Drawing.Color.Black
        Me.miAuth.Name = "miAuth"
        Me.miAuth.Size = New System.Drawing.Size(261, 22)
        Me.miAuth.Text = "Execute !auth With Current Profile"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.MenuStrip1.GripMargin = New System.Windows.Forms.Padding(2)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OptionsToolStripMenuItem, Me.HelpToolStripMenuItem, Me.ALLMENUSWILLGOAWAYToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(701, 24)
        Me.MenuStrip1.TabIndex = 107
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ResetToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'ResetToolStripMenuItem
        '
        Me.ResetToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.ResetToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.miClearProfile, Me.ClearSavedFormDataToolStripMenuItem, Me.UseAtYourOwnRiskToolStripMenuItem})
        Me.ResetToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.ResetToolStripMenuItem.Name = "ResetToolStripMenuItem"
        Me.ResetToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ResetToolStripMenuItem.Text = "Reset..."
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.Text = "NotifyIcon1"
        Me.NotifyIcon1.Visible = True
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'cbProfile
        '
        Me.cbProfile.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.cbProfile.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbProfile.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbProfile.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbProfile.ForeColor = System.Drawing.Color.LightGray
        Me.cbProfile.FormattingEnabled = True
        Me.cbProfile.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbProfile.Location = New System.Drawing.Point(23, 42)
        Me.cbProfile.Margin = New System.Windows.Forms.Padding(2)
        Me.cbProfile.Name = "cbProfile"
        Me.cbProfile.Size = New System.Drawing.Size(359, 28)
        Me.cbProfile.TabIndex = 103
        '
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(26, 39)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(593, 429)
        Me.TabControl1.TabIndex = 115
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(46, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.TabPage1.Controls.Add(Me.cbProfile)
        Me.TabPage1.Controls.Add(Me.pbDeleteServerProfile)
        Me.TabPage1.Controls.Add(Me.btnConnect)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.pbEditServerProfile)
        Me.TabPage1.Controls.Add(Me.pbSaveAsNewServerProfile)
        Me.TabPage1.Controls.Add(Me.lblProfile)
        Me.TabPage1.Location = New System.Drawing.Point(4, 28)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(585, 397)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Connection Profiles"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(46, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.TabPage2.Controls.Add(Me.Button3)
        Me.TabPage2.Controls.Add(Me.PictureBox1)
        Me.TabPage2.Controls.Add(Me.Label4)
        Me.TabPage2.Controls.Add(Me.PictureBox2)
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Controls.Add(Me.PictureBox3)
        Me.TabPage2.Controls.Add(Me.MaskedTextBox1)
        Me.TabPage2.Controls.Add(Me.PictureBox4)
        Me.TabPage2.Controls.Add(Me.ComboBox2)
        Me.TabPage2.Controls.Add(Me.PictureBox5)
        Me.TabPage2.Controls.Add(Me.TextBox4)
        Me.TabPage2.Controls.Add(Me.Button2)
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.PictureBox6)
        Me.TabPage2.Controls.Add(Me.Label8)
        Me.TabPage2.Controls.Add(Me.TextBox3)
        Me.TabPage2.Controls.Add(Me.Label5)
        Me.TabPage2.Controls.Add(Me.TextBox2)
        Me.TabPage2.Controls.Add(Me.ComboBox1)
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.Controls.Add(Me.TextBox1)
        Me.TabPage2.Controls.Add(Me.Label6)
        Me.TabPage2.Location = New System.Drawing.Point(4, 28)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(585, 397)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Quick Connect"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.Khaki
        Me.Button3.Location = New System.Drawing.Point(161, 308)
        Me.Button3.Margin = New System.Windows.Forms.Padding(2)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(165, 56)
        Me.Button3.TabIndex = 115
        Me.Button3.Text = "Connect"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.dots
        Me.PictureBox1.Location = New System.Drawing.Point(411, 250)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(30, 28)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 125
        Me.PictureBox1.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Khaki
        Me.Label4.Location = New System.Drawing.Point(15, 13)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(74, 17)
        Me.Label4.TabIndex = 119
        Me.Label4.Text = "Nickname:"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.remove2
        Me.PictureBox2.Location = New System.Drawing.Point(381, 250)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(30, 28)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 126
        Me.PictureBox2.TabStop = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Khaki
        Me.Label10.Location = New System.Drawing.Point(16, 122)
        Me.Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(155, 17)
        Me.Label10.TabIndex = 117
        Me.Label10.Text = "Server IP or Hostname:"
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.dots
        Me.PictureBox3.Location = New System.Drawing.Point(411, 88)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(30, 28)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 123
        Me.PictureBox3.TabStop = False
        '
        'MaskedTextBox1
        '
        Me.MaskedTextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.MaskedTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MaskedTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskedTextBox1.ForeColor = System.Drawing.Color.LightGray
        Me.MaskedTextBox1.HidePromptOnLeave = True
        Me.MaskedTextBox1.Location = New System.Drawing.Point(285, 144)
        Me.MaskedTextBox1.Mask = "00000"
        Me.MaskedTextBox1.Name = "MaskedTextBox1"
        Me.MaskedTextBox1.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.MaskedTextBox1.Size = New System.Drawing.Size(85, 26)
        Me.MaskedTextBox1.TabIndex = 110
        Me.MaskedTextBox1.ValidatingType = GetType(Integer)
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.Resources.add
        Me.PictureBox4.Location = New System.Drawing.Point(351, 250)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(30, 28)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 124
        Me.PictureBox4.TabStop = False
        '
        'ComboBox2
        '
        Me.ComboBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox2.ForeColor = System.Drawing.Color.LightGray
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ComboBox2.Location = New System.Drawing.Point(19, 88)
        Me.ComboBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(327, 28)
        Me.ComboBox2.TabIndex = 108
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = My.Resources.Resources.remove2
        Me.PictureBox5.Location = New System.Drawing.Point(381, 88)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(30, 28)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 122
        Me.PictureBox5.TabStop = False
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.ForeColor = System.Drawing.Color.LightGray
        Me.TextBox4.Location = New System.Drawing.Point(20, 196)
        Me.TextBox4.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(421, 26)
        Me.TextBox4.TabIndex = 112
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Khaki
        Me.Button2.Location = New System.Drawing.Point(375, 142)
        Me.Button2.Margin = New System.Windows.Forms.Padding(2)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(66, 28)
        Me.Button2.TabIndex = 111
        Me.Button2.Text = "GSA"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Khaki
        Me.Label9.Location = New System.Drawing.Point(283, 122)
        Me.Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(84, 17)
        Me.Label9.TabIndex = 114
        Me.Label9.Text = "Server Port:"
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = My.Resources.Resources.add
        Me.PictureBox6.Location = New System.Drawing.Point(351, 88)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(30, 28)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 121
        Me.PictureBox6.TabStop = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Khaki
        Me.Label8.Location = New System.Drawing.Point(16, 174)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(215, 17)
        Me.Label8.TabIndex = 115
        Me.Label8.Text = "Additional Commands (Optional):"
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.ForeColor = System.Drawing.Color.LightGray
        Me.TextBox3.Location = New System.Drawing.Point(20, 144)
        Me.TextBox3.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(260, 26)
        Me.TextBox3.TabIndex = 109
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Khaki
        Me.Label5.Location = New System.Drawing.Point(16, 228)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(78, 17)
        Me.Label5.TabIndex = 118
        Me.Label5.Text = "IRC Profile:"
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.ForeColor = System.Drawing.Color.LightGray
        Me.TextBox2.Location = New System.Drawing.Point(19, 35)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(253, 26)
        Me.TextBox2.TabIndex = 106
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.ForeColor = System.Drawing.Color.LightGray
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ComboBox1.Location = New System.Drawing.Point(20, 250)
        Me.ComboBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(326, 28)
        Me.ComboBox1.TabIndex = 113
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Khaki
        Me.Label7.Location = New System.Drawing.Point(274, 13)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(119, 17)
        Me.Label7.TabIndex = 116
        Me.Label7.Text = "Server Password:"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.LightGray
        Me.TextBox1.Location = New System.Drawing.Point(276, 35)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(165, 26)
        Me.TextBox1.TabIndex = 107
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Khaki
        Me.Label6.Location = New System.Drawing.Point(16, 67)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(98, 17)
        Me.Label6.TabIndex = 120
        Me.Label6.Text = "Game or Mod:"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(46, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.TabPage3.Controls.Add(Me.TextBox5)
        Me.TabPage3.Controls.Add(Me.PictureBox7)
        Me.TabPage3.Controls.Add(Me.Label19)
        Me.TabPage3.Controls.Add(Me.btnLaunchSP)
        Me.TabPage3.Controls.Add(Me.ComboBox3)
        Me.TabPage3.Controls.Add(Me.Label18)
        Me.TabPage3.Controls.Add(Me.PictureBox8)
        Me.TabPage3.Controls.Add(Me.PictureBox9)
        Me.TabPage3.Location = New System.Drawing.Point(4, 28)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(585, 397)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Games"
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(46, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.TabPage4.Location = New System.Drawing.Point(4, 28)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(585, 397)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "IRC"
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(46, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.TabPage5.Controls.Add(Me.Label3)
        Me.TabPage5.Controls.Add(Me.Label2)
        Me.TabPage5.Controls.Add(Me.CheckBox2)
        Me.TabPage5.Controls.Add(Me.CheckBox1)
        Me.TabPage5.Location = New System.Drawing.Point(4, 28)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(585, 397)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Global Settings"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Khaki
        Me.Label3.Location = New System.Drawing.Point(287, 308)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(105, 16)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Report a Bug . . ."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Khaki
        Me.Label2.Location = New System.Drawing.Point(287, 265)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(112, 16)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "About Asterisk . . ."
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.ForeColor = System.Drawing.Color.Khaki
        Me.CheckBox2.Location = New System.Drawing.Point(237, 78)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(200, 20)
        Me.CheckBox2.TabIndex = 3
        Me.CheckBox2.Text = "Save Current Data As Default"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.ForeColor = System.Drawing.Color.Khaki
        Me.CheckBox1.Location = New System.Drawing.Point(237, 52)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(155, 20)
        Me.CheckBox1.TabIndex = 2
        Me.CheckBox1.Text = "Save Last Used Data"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.TabPage6.Controls.Add(Me.Button1)
        Me.TabPage6.Controls.Add(Me.CheckBox5)
        Me.TabPage6.Controls.Add(Me.CheckBox4)
        Me.TabPage6.Controls.Add(Me.CheckBox3)
        Me.TabPage6.Location = New System.Drawing.Point(4, 28)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(585, 397)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Developer"
        '
        'Button1
        '
        Me.Button1.ForeColor = System.Drawing.Color.Maroon
        Me.Button1.Location = New System.Drawing.Point(324, 184)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(104, 33)
        Me.Button1.TabIndex = 119
        Me.Button1.Text = "TestButton1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.ForeColor = System.Drawing.Color.Maroon
        Me.CheckBox5.Location = New System.Drawing.Point(324, 85)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(165, 20)
        Me.CheckBox5.TabIndex = 118
        Me.CheckBox5.Text = "Enable Developer Tab"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.ForeColor = System.Drawing.Color.Maroon
        Me.CheckBox4.Location = New System.Drawing.Point(324, 57)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(152, 20)
        Me.CheckBox4.TabIndex = 117
        Me.CheckBox4.Text = "Enable Debug Mode"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.ForeColor = System.Drawing.Color.Maroon
        Me.CheckBox3.Location = New System.Drawing.Point(324, 31)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(138, 20)
        Me.CheckBox3.TabIndex = 116
        Me.CheckBox3.Text = "Enable Test Mode"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Khaki
        Me.Label11.Location = New System.Drawing.Point(181, 22)
        Me.Label11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(80, 20)
        Me.Label11.TabIndex = 100
        Me.Label11.Text = "BrinoVik"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Khaki
        Me.Label12.Location = New System.Drawing.Point(181, 42)
        Me.Label12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(57, 20)
        Me.Label12.TabIndex = 101
        Me.Label12.Text = "(blank)"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Khaki
        Me.Label13.Location = New System.Drawing.Point(181, 62)
        Me.Label13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(109, 20)
        Me.Label13.TabIndex = 102
        Me.Label13.Text = "APB Delta 3.5"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Khaki
        Me.Label14.Location = New System.Drawing.Point(181, 82)
        Me.Label14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(111, 20)
        Me.Label14.TabIndex = 103
        Me.Label14.Text = "203.0.113.10"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Khaki
        Me.Label15.Location = New System.Drawing.Point(181, 102)
        Me.Label15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(45, 20)
        Me.Label15.TabIndex = 104
        Me.Label15.Text = "9020"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Khaki
        Me.Label16.Location = New System.Drawing.Point(181, 122)
        Me.Label16.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(75, 20)
        Me.Label16.TabIndex = 105
        Me.Label16.Text = "-launcher"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Khaki
        Me.Label17.Location = New System.Drawing.Point(181, 142)
        Me.Label17.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(325, 20)
        Me.Label17.TabIndex = 106
        Me.Label17.Text = "AuthBot@irc.example:6667 as brinovik"
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = My.Resources.Resources.dots
        Me.PictureBox7.Location = New System.Drawing.Point(418, 49)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(30, 28)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7.TabIndex = 128
        Me.PictureBox7.TabStop = False
        '
        'ComboBox3
        '
        Me.ComboBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox3.ForeColor = System.Drawing.Color.LightGray
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ComboBox3.Location = New System.Drawing.Point(26, 49)
        Me.ComboBox3.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(327, 28)
        Me.ComboBox3.TabIndex = 124
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = My.Resources.Resources.remove2
        Me.PictureBox8.Location = New System.Drawing.Point(388, 49)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(30, 28)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox8.TabIndex = 127
        Me.PictureBox8.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = My.Resources.Resources.add
        Me.PictureBox9.Location = New System.Drawing.Point(358, 49)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(30, 28)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox9.TabIndex = 126
        Me.PictureBox9.TabStop = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Khaki
        Me.Label18.Location = New System.Drawing.Point(23, 28)
        Me.Label18.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(98, 17)
        Me.Label18.TabIndex = 125
        Me.Label18.Text = "Game or Mod:"
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.TextBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.ForeColor = System.Drawing.Color.LightGray
        Me.TextBox5.Location = New System.Drawing.Point(27, 124)
        Me.TextBox5.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(421, 26)
        Me.TextBox5.TabIndex = 119
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Khaki
        Me.Label19.Location = New System.Drawing.Point(23, 102)
        Me.Label19.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(215, 17)
        Me.Label19.TabIndex = 120
        Me.Label19.Text = "Additional Commands (Optional):"
        '
        'ALLMENUSWILLGOAWAYToolStripMenuItem
        '
        Me.ALLMENUSWILLGOAWAYToolStripMenuItem.Name = "ALLMENUSWILLGOAWAYToolStripMenuItem"
        Me.ALLMENUSWILLGOAWAYToolStripMenuItem.Size = New System.Drawing.Size(179, 20)
        Me.ALLMENUSWILLGOAWAYToolStripMenuItem.Text = "THESE MENUS WILL GO AWAY"
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(46, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(701, 532)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form2"
        Me.Text = "Asterisk Concept UI"
        CType(Me.pbDeleteServerProfile, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbSaveAsNewServerProfile, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.pbEditServerProfile, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents miCompleteReset As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CompleteResetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miPurgeProfiles As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PurgeProfiles As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miPurgeIRCProfiles As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PurgeIRC As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miPurgeGamesList As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PurgeGames As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblNick As System.Windows.Forms.Label
    Friend WithEvents lblPort As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblPath As System.Windows.Forms.Label
    Friend WithEvents lblPass As System.Windows.Forms.Label
    Friend WithEvents lblCommands As System.Windows.Forms.Label
    Friend WithEvents UseAtYourOwnRiskToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miClearDefaultFields As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents pbDeleteServerProfile As System.Windows.Forms.PictureBox
    Friend WithEvents btnLaunchSP As System.Windows.Forms.Button
    Friend WithEvents lblProfile As System.Windows.Forms.Label
    Friend WithEvents ClearSavedFormDataToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblIP As System.Windows.Forms.Label
    Friend WithEvents pbSaveAsNewServerProfile As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnConnect As System.Windows.Forms.Button
    Friend WithEvents pbEditServerProfile As System.Windows.Forms.PictureBox
    Friend WithEvents miClearProfile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miClose2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miClose1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Separator1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miShowPostLaunchApp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miSetPostLaunchApp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miEnablePostLaunchApp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConfigurePostlaunchApplicationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miShowPreLaunchApp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miSetPreLaunchApp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConfigurePrelaunchApplicationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miEnablePreLaunchApp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miConfigureGameOptions As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Separator2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miOpenGameFolder As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miAuth As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ResetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents cbProfile As System.Windows.Forms.ComboBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents MaskedTextBox1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents ALLMENUSWILLGOAWAYToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
