<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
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
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.lblVersion = New System.Windows.Forms.Label()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConfigurePrelaunchApplicationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.miEnablePreLaunchApp = New System.Windows.Forms.ToolStripMenuItem()
        Me.miSetPreLaunchApp = New System.Windows.Forms.ToolStripMenuItem()
        Me.miShowPreLaunchApp = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConfigurePostlaunchApplicationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.miEnablePostLaunchApp = New System.Windows.Forms.ToolStripMenuItem()
        Me.miSetPostLaunchApp = New System.Windows.Forms.ToolStripMenuItem()
        Me.miShowPostLaunchApp = New System.Windows.Forms.ToolStripMenuItem()
        Me.Separator1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReturnKeyBehaviorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.miLaunchSinglePlayerOption = New System.Windows.Forms.ToolStripMenuItem()
        Me.miConnectToServerOption = New System.Windows.Forms.ToolStripMenuItem()
        Me.miDoNothingOption = New System.Windows.Forms.ToolStripMenuItem()
        Me.miClose1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.miClose2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.miSaveLast = New System.Windows.Forms.ToolStripMenuItem()
        Me.miSave = New System.Windows.Forms.ToolStripMenuItem()
        Me.Separator2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.miConfigureGameOptions = New System.Windows.Forms.ToolStripMenuItem()
        Me.miOpenGameFolder = New System.Windows.Forms.ToolStripMenuItem()
        Me.miAuth = New System.Windows.Forms.ToolStripMenuItem()
        Me.miExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.miAddGame = New System.Windows.Forms.ToolStripMenuItem()
        Me.miAddServerProfile = New System.Windows.Forms.ToolStripMenuItem()
        Me.miAddIRCProfile = New System.Windows.Forms.ToolStripMenuItem()
        Me.ThisOldMenuWillGoAwayInTheNextBuildTooSoLongToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.miEditGame = New System.Windows.Forms.ToolStripMenuItem()
        Me.miEditServerProfile = New System.Windows.Forms.ToolStripMenuItem()
        Me.miEditIRCProfile = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.miDeleteGame = New System.Windows.Forms.ToolStripMenuItem()
        Me.miDeleteServerProfile = New System.Windows.Forms.ToolStripMenuItem()
        Me.miDeleteIRCProfile = New System.Windows.Forms.ToolStripMenuItem()
        Me.ThisOldMenuWillGoAwayInTheNextBuildTooSoLongToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ThemeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.cbTheme = New System.Windows.Forms.ToolStripComboBox()
        Me.ThisIsTheLastBuildThatContainsTheLegacyThemeCodeILeftItInForTehLulzThisTimevToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GoAheadPlayWithItYouKnowYouWantToSeeAllThoseBeautifulBrokenColorsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FenriZoDidAReallyGoodJobHonestlyItsJustADifficultFeatureToPerfectAndMaintainToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.miAbout = New System.Windows.Forms.ToolStripMenuItem()
        Me.miReport = New System.Windows.Forms.ToolStripMenuItem()
        Me.ResetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.miClearProfile = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClearSavedFormDataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.miClearDefaultFields = New System.Windows.Forms.ToolStripMenuItem()
        Me.UseAtYourOwnRiskToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PurgeGames = New System.Windows.Forms.ToolStripMenuItem()
        Me.miPurgeGamesList = New System.Windows.Forms.ToolStripMenuItem()
        Me.PurgeIRC = New System.Windows.Forms.ToolStripMenuItem()
        Me.miPurgeIRCProfiles = New System.Windows.Forms.ToolStripMenuItem()
        Me.PurgeProfiles = New System.Windows.Forms.ToolStripMenuItem()
        Me.miPurgeProfiles = New System.Windows.Forms.ToolStripMenuItem()
        Me.CompleteResetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.miCompleteReset = New System.Windows.Forms.ToolStripMenuItem()
        Me.miTestMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.miTestMode = New System.Windows.Forms.ToolStripMenuItem()
        Me.miDebugMode = New System.Windows.Forms.ToolStripMenuItem()
        Me.miHideTestMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.miTestButton = New System.Windows.Forms.ToolStripMenuItem()
        Me.cbIRCProfiles = New System.Windows.Forms.ComboBox()
        Me.cbProfile = New System.Windows.Forms.ComboBox()
        Me.lblProfile = New System.Windows.Forms.Label()
        Me.lblPath = New System.Windows.Forms.Label()
        Me.btnLaunchSP = New System.Windows.Forms.Button()
        Me.lblCommands = New System.Windows.Forms.Label()
        Me.txtCommands = New System.Windows.Forms.TextBox()
        Me.txtPort = New System.Windows.Forms.MaskedTextBox()
        Me.lblIP = New System.Windows.Forms.Label()
        Me.cbGames = New System.Windows.Forms.ComboBox()
        Me.lblPort = New System.Windows.Forms.Label()
        Me.btnConnect = New System.Windows.Forms.Button()
        Me.txtIP = New System.Windows.Forms.TextBox()
        Me.lblNick = New System.Windows.Forms.Label()
        Me.txtNick = New System.Windows.Forms.TextBox()
        Me.lblPass = New System.Windows.Forms.Label()
        Me.txtPass = New System.Windows.Forms.TextBox()
        Me.btnGSA = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.pbEditIRCProfile = New System.Windows.Forms.PictureBox()
        Me.pbDeleteIRCProfile = New System.Windows.Forms.PictureBox()
        Me.pbEditGame = New System.Windows.Forms.PictureBox()
        Me.pbAddIRCProfile = New System.Windows.Forms.PictureBox()
        Me.pbDeleteGame = New System.Windows.Forms.PictureBox()
        Me.pbAddGame = New System.Windows.Forms.PictureBox()
        Me.pbSaveAsNewServerProfile = New System.Windows.Forms.PictureBox()
        Me.pbDeleteServerProfile = New System.Windows.Forms.PictureBox()
        Me.pbEditServerProfile = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.pbEditIRCProfile, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbDeleteIRCProfile, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbEditGame, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbAddIRCProfile, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbDeleteGame, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbAddGame, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbSaveAsNewServerProfile, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbDeleteServerProfile, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbEditServerProfile, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblVersion
        '
        Me.lblVersion.AutoSize = True
        Me.lblVersion.ForeColor = System.Drawing.Color.Khaki
        Me.lblVersion.Location = New System.Drawing.Point(108, 73)
        Me.lblVersion.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(80, 13)
        Me.lblVersion.TabIndex = 99
        Me.lblVersion.Text = "Version number"
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.Font = New System.Drawing.Font("Trebuchet MS", 18.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTitle.Location = New System.Drawing.Point(105, 41)
        Me.lblTitle.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(268, 32)
        Me.lblTitle.TabIndex = 99
        Me.lblTitle.Text = "Asterisk Connect Tool"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(11, 13)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(100, 100)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 24
        Me.PictureBox1.TabStop = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.MenuStrip1.GripMargin = New System.Windows.Forms.Padding(2)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OptionsToolStripMenuItem, Me.NewToolStripMenuItem, Me.EditToolStripMenuItem, Me.ThemeToolStripMenuItem, Me.HelpToolStripMenuItem, Me.miTestMenu})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(478, 24)
        Me.MenuStrip1.TabIndex = 29
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ConfigurePrelaunchApplicationToolStripMenuItem, Me.ConfigurePostlaunchApplicationToolStripMenuItem, Me.Separator1, Me.ReturnKeyBehaviorToolStripMenuItem, Me.miClose1, Me.miClose2, Me.miSaveLast, Me.miSave, Me.Separator2, Me.miConfigureGameOptions, Me.miOpenGameFolder, Me.miAuth, Me.miExit})
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.OptionsToolStripMenuItem.Text = "Options"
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
        'miSetPreLaunchApp
        '
        Me.miSetPreLaunchApp.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.miSetPreLaunchApp.ForeColor = System.Drawing.Color.Black
        Me.miSetPreLaunchApp.Name = "miSetPreLaunchApp"
        Me.miSetPreLaunchApp.Size = New System.Drawing.Size(231, 22)
        Me.miSetPreLaunchApp.Text = "Select Application"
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
        'miEnablePostLaunchApp
        '
        Me.miEnablePostLaunchApp.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.miEnablePostLaunchApp.ForeColor = System.Drawing.Color.Black
        Me.miEnablePostLaunchApp.Name = "miEnablePostLaunchApp"
        Me.miEnablePostLaunchApp.Size = New System.Drawing.Size(237, 22)
        Me.miEnablePostLaunchApp.Text = "Enable"
        '
        'miSetPostLaunchApp
        '
        Me.miSetPostLaunchApp.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.miSetPostLaunchApp.ForeColor = System.Drawing.Color.Black
        Me.miSetPostLaunchApp.Name = "miSetPostLaunchApp"
        Me.miSetPostLaunchApp.Size = New System.Drawing.Size(237, 22)
        Me.miSetPostLaunchApp.Text = "Select Application"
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
        'Separator1
        '
        Me.Separator1.AutoSize = False
        Me.Separator1.BackColor = System.Drawing.Color.Black
        Me.Separator1.Name = "Separator1"
        Me.Separator1.Size = New System.Drawing.Size(261, 1)
        '
        'ReturnKeyBehaviorToolStripMenuItem
        '
        Me.ReturnKeyBehaviorToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.ReturnKeyBehaviorToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.miLaunchSinglePlayerOption, Me.miConnectToServerOption, Me.miDoNothingOption})
        Me.ReturnKeyBehaviorToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.ReturnKeyBehaviorToolStripMenuItem.Name = "ReturnKeyBehaviorToolStripMenuItem"
        Me.ReturnKeyBehaviorToolStripMenuItem.Size = New System.Drawing.Size(261, 22)
        Me.ReturnKeyBehaviorToolStripMenuItem.Text = "Return Key Behavior"
        '
        'miLaunchSinglePlayerOption
        '
        Me.miLaunchSinglePlayerOption.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.miLaunchSinglePlayerOption.ForeColor = System.Drawing.Color.Black
        Me.miLaunchSinglePlayerOption.Name = "miLaunchSinglePlayerOption"
        Me.miLaunchSinglePlayerOption.Size = New System.Drawing.Size(183, 22)
        Me.miLaunchSinglePlayerOption.Text = "Launch Single Player"
        '
        'miConnectToServerOption
        '
        Me.miConnectToServerOption.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.miConnectToServerOption.ForeColor = System.Drawing.Color.Black
        Me.miConnectToServerOption.Name = "miConnectToServerOption"
        Me.miConnectToServerOption.Size = New System.Drawing.Size(183, 22)
        Me.miConnectToServerOption.Text = "Connect To Server"
        '
        'miDoNothingOption
        '
        Me.miDoNothingOption.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.miDoNothingOption.Checked = True
        Me.miDoNothingOption.CheckState = System.Windows.Forms.CheckState.Checked
        Me.miDoNothingOption.Enabled = False
        Me.miDoNothingOption.ForeColor = System.Drawing.Color.Black
        Me.miDoNothingOption.Name = "miDoNothingOption"
        Me.miDoNothingOption.Size = New System.Drawing.Size(183, 22)
        Me.miDoNothingOption.Text = "Do Nothing"
        '
        'miClose1
        '
        Me.miClose1.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.miClose1.ForeColor = System.Drawing.Color.Black
        Me.miClose1.Name = "miClose1"
        Me.miClose1.Size = New System.Drawing.Size(261, 22)
        Me.miClose1.Text = "Close After Connecting To Server"
        '
        'miClose2
        '
        Me.miClose2.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.miClose2.ForeColor = System.Drawing.Color.Black
        Me.miClose2.Name = "miClose2"
        Me.miClose2.Size = New System.Drawing.Size(261, 22)
        Me.miClose2.Text = "Close After Launching Single Player"
        '
        'miSaveLast
        '
        Me.miSaveLast.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.miSaveLast.ForeColor = System.Drawing.Color.Black
        Me.miSaveLast.Name = "miSaveLast"
        Me.miSaveLast.Size = New System.Drawing.Size(261, 22)
        Me.miSaveLast.Text = "Save Last Used Data"
        '
        'miSave
        '
        Me.miSave.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.miSave.ForeColor = System.Drawing.Color.Black
        Me.miSave.Name = "miSave"
        Me.miSave.Size = New System.Drawing.Size(261, 22)
        Me.miSave.Text = "Save Current Data As Default"
        '
        'Separator2
        '
        Me.Separator2.AutoSize = False
        Me.Separator2.BackColor = System.Drawing.Color.Black
        Me.Separator2.Name = "Separator2"
        Me.Separator2.Size = New System.Drawing.Size(261, 1)
        '
        'miConfigureGameOptions
        '
        Me.miConfigureGameOptions.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.miConfigureGameOptions.ForeColor = System.Drawing.Color.Black
        Me.miConfigureGameOptions.Name = "miConfigureGameOptions"
        Me.miConfigureGameOptions.Size = New System.Drawing.Size(261, 22)
        Me.miConfigureGameOptions.Text = "WWConfig For Selected Game"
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
        'miExit
        '
        Me.miExit.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.miExit.ForeColor = System.Drawing.Color.Black
        Me.miExit.Name = "miExit"
        Me.miExit.Size = New System.Drawing.Size(261, 22)
        Me.miExit.Text = "Exit"
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.miAddGame, Me.miAddServerProfile, Me.miAddIRCProfile, Me.ThisOldMenuWillGoAwayInTheNextBuildTooSoLongToolStripMenuItem1})
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.Size = New System.Drawing.Size(43, 20)
        Me.NewToolStripMenuItem.Text = "New"
        Me.NewToolStripMenuItem.Visible = False
        '
        'miAddGame
        '
        Me.miAddGame.Name = "miAddGame"
        Me.miAddGame.Size = New System.Drawing.Size(376, 22)
        Me.miAddGame.Text = "Game"
        '
        'miAddServerProfile
        '
        Me.miAddServerProfile.Name = "miAddServerProfile"
        Me.miAddServerProfile.Size = New System.Drawing.Size(376, 22)
        Me.miAddServerProfile.Text = "Server Profile"
        '
        'miAddIRCProfile
        '
        Me.miAddIRCProfile.Name = "miAddIRCProfile"
        Me.miAddIRCProfile.Size = New System.Drawing.Size(376, 22)
        Me.miAddIRCProfile.Text = "IRC Profile"
        '
        'ThisOldMenuWillGoAwayInTheNextBuildTooSoLongToolStripMenuItem1
        '
        Me.ThisOldMenuWillGoAwayInTheNextBuildTooSoLongToolStripMenuItem1.ForeColor = System.Drawing.Color.Maroon
        Me.ThisOldMenuWillGoAwayInTheNextBuildTooSoLongToolStripMenuItem1.Name = "ThisOldMenuWillGoAwayInTheNextBuildTooSoLongToolStripMenuItem1"
        Me.ThisOldMenuWillGoAwayInTheNextBuildTooSoLongToolStripMenuItem1.Size = New System.Drawing.Size(376, 22)
        Me.ThisOldMenuWillGoAwayInTheNextBuildTooSoLongToolStripMenuItem1.Text = "This old menu will go away in the next build too. So long!"
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.miEditGame, Me.miEditServerProfile, Me.miEditIRCProfile, Me.DeleteToolStripMenuItem, Me.ThisOldMenuWillGoAwayInTheNextBuildTooSoLongToolStripMenuItem})
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(39, 20)
        Me.EditToolStripMenuItem.Text = "Edit"
        Me.EditToolStripMenuItem.Visible = False
        '
        'miEditGame
        '
        Me.miEditGame.Name = "miEditGame"
        Me.miEditGame.Size = New System.Drawing.Size(376, 22)
        Me.miEditGame.Text = "Selected Game"
        '
        'miEditServerProfile
        '
        Me.miEditServerProfile.Name = "miEditServerProfile"
        Me.miEditServerProfile.Size = New System.Drawing.Size(376, 22)
        Me.miEditServerProfile.Text = "Selected Server Profile"
        '
        'miEditIRCProfile
        '
        Me.miEditIRCProfile.Name = "miEditIRCProfile"
        Me.miEditIRCProfile.Size = New System.Drawing.Size(376, 22)
        Me.miEditIRCProfile.Text = "Selected IRC Profile"
        '
        'DeleteToolStripMenuItem
        '
        Me.DeleteToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.miDeleteGame, Me.miDeleteServerProfile, Me.miDeleteIRCProfile})
        Me.DeleteToolStripMenuItem.Name = "DeleteToolStripMenuItem"
        Me.DeleteToolStripMenuItem.Size = New System.Drawing.Size(376, 22)
        Me.DeleteToolStripMenuItem.Text = "Delete"
        '
        'miDeleteGame
        '
        Me.miDeleteGame.Name = "miDeleteGame"
        Me.miDeleteGame.Size = New System.Drawing.Size(190, 22)
        Me.miDeleteGame.Text = "Selected Game"
        '
        'miDeleteServerProfile
        '
        Me.miDeleteServerProfile.Name = "miDeleteServerProfile"
        Me.miDeleteServerProfile.Size = New System.Drawing.Size(190, 22)
        Me.miDeleteServerProfile.Text = "Selected Server Profile"
        '
        'miDeleteIRCProfile
        '
        Me.miDeleteIRCProfile.Name = "miDeleteIRCProfile"
        Me.miDeleteIRCProfile.Size = New System.Drawing.Size(190, 22)
        Me.miDeleteIRCProfile.Text = "Selected IRC Profile"
        '
        'ThisOldMenuWillGoAwayInTheNextBuildTooSoLongToolStripMenuItem
        '
        Me.ThisOldMenuWillGoAwayInTheNextBuildTooSoLongToolStripMenuItem.ForeColor = System.Drawing.Color.Maroon
        Me.ThisOldMenuWillGoAwayInTheNextBuildTooSoLongToolStripMenuItem.Name = "ThisOldMenuWillGoAwayInTheNextBuildTooSoLongToolStripMenuItem"
        Me.ThisOldMenuWillGoAwayInTheNextBuildTooSoLongToolStripMenuItem.Size = New System.Drawing.Size(376, 22)
        Me.ThisOldMenuWillGoAwayInTheNextBuildTooSoLongToolStripMenuItem.Text = "This old menu will go away in the next build too. So long!"
        '
        'ThemeToolStripMenuItem
        '
        Me.ThemeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cbTheme, Me.ThisIsTheLastBuildThatContainsTheLegacyThemeCodeILeftItInForTehLulzThisTimevToolStripMenuItem, Me.GoAheadPlayWithItYouKnowYouWantToSeeAllThoseBeautifulBrokenColorsToolStripMenuItem, Me.FenriZoDidAReallyGoodJobHonestlyItsJustADifficultFeatureToPerfectAndMaintainToolStripMenuItem})
        Me.ThemeToolStripMenuItem.Name = "ThemeToolStripMenuItem"
        Me.ThemeToolStripMenuItem.Size = New System.Drawing.Size(55, 20)
        Me.ThemeToolStripMenuItem.Text = "Theme"
        Me.ThemeToolStripMenuItem.Visible = False
        '
        'cbTheme
        '
        Me.cbTheme.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTheme.Name = "cbTheme"
        Me.cbTheme.Size = New System.Drawing.Size(200, 23)
        '
        'ThisIsTheLastBuildThatContainsTheLegacyThemeCodeILeftItInForTehLulzThisTimevToolStripMenuItem
        '
        Me.ThisIsTheLastBuildThatContainsTheLegacyThemeCodeILeftItInForTehLulzThisTimevToolStripMenuItem.ForeColor = System.Drawing.Color.Maroon
        Me.ThisIsTheLastBuildThatContainsTheLegacyThemeCodeILeftItInForTehLulzThisTimevToolStripMenuItem.Name = "ThisIsTheLastBuildThatContainsTheLegacyThemeCodeILeftItInForTehLulzThisTimevToolStripMenuItem"
        Me.ThisIsTheLastBuildThatContainsTheLegacyThemeCodeILeftItInForTehLulzThisTimevToolStripMenuItem.Size = New System.Drawing.Size(582, 22)
        Me.ThisIsTheLastBuildThatContainsTheLegacyThemeCodeILeftItInForTehLulzThisTimevToolStripMenuItem.Text = "This is the last build that contains the legacy theme code. I left it in for teh l" & _
    "ulz this time :v"
        '
        'GoAheadPlayWithItYouKnowYouWantToSeeAllThoseBeautifulBrokenColorsToolStripMenuItem
        '
        Me.GoAheadPlayWithItYouKnowYouWantToSeeAllThoseBeautifulBrokenColorsToolStripMenuItem.ForeColor = System.Drawing.Color.Maroon
        Me.GoAheadPlayWithItYouKnowYouWantToSeeAllThoseBeautifulBrokenColorsToolStripMenuItem.Name = "GoAheadPlayWithItYouKnowYouWantToSeeAllThoseBeautifulBrokenColorsToolStripMenuItem"
        Me.GoAheadPlayWithItYouKnowYouWantToSeeAllThoseBeautifulBrokenColorsToolStripMenuItem.Size = New System.Drawing.Size(582, 22)
        Me.GoAheadPlayWithItYouKnowYouWantToSeeAllThoseBeautifulBrokenColorsToolStripMenuItem.Text = "Go ahead, play with it. You know you want to see all those beautiful broken color " & _
    "schemes."
        '
        'FenriZoDidAReallyGoodJobHonestlyItsJustADifficultFeatureToPerfectAndMaintainToolStripMenuItem
        '
        Me.FenriZoDidAReallyGoodJobHonestlyItsJustADifficultFeatureToPerfectAndMaintainToolStripMenuItem.ForeColor = System.Drawing.Color.Maroon
        Me.FenriZoDidAReallyGoodJobHonestlyItsJustADifficultFeatureToPerfectAndMaintainToolStripMenuItem.Name = "FenriZoDidAReallyGoodJobHonestlyItsJustADifficultFeatureToPerfectAndMaintainTo" & _
    "olStripMenuItem"
        Me.FenriZoDidAReallyGoodJobHonestlyItsJustADifficultFeatureToPerfectAndMaintainToolStripMenuItem.Size = New System.Drawing.Size(582, 22)
        Me.FenriZoDidAReallyGoodJobHonestlyItsJustADifficultFeatureToPerfectAndMaintainToolStripMenuItem.Text = "FenriZo did a really good job honestly. Its just a difficult feature to per" & _
    "fect and maintain."
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.miAbout, Me.miReport, Me.ResetToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'miAbout
        '
        Me.miAbout.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.miAbout.ForeColor = System.Drawing.Color.Black
        Me.miAbout.Name = "miAbout"
        Me.miAbout.Size = New System.Drawing.Size(142, 22)
        Me.miAbout.Text = "About"
        '
        'miReport
        '
        Me.miReport.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.miReport.ForeColor = System.Drawing.Color.Black
        Me.miReport.Name = "miReport"
        Me.miReport.Size = New System.Drawing.Size(142, 22)
        Me.miReport.Text = "Report a Bug"
        '
        'ResetToolStripMenuItem
        '
        Me.ResetToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.ResetToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.miClearProfile, Me.ClearSavedFormDataToolStripMenuItem, Me.UseAtYourOwnRiskToolStripMenuItem})
        Me.ResetToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.ResetToolStripMenuItem.Name = "ResetToolStripMenuItem"
        Me.ResetToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.ResetToolStripMenuItem.Text = "Reset..."
        '
        'miClearProfile
        '
        Me.miClearProfile.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.miClearProfile.ForeColor = System.Drawing.Color.Black
        Me.miClearProfile.Name = "miClearProfile"
        Me.miClearProfile.Size = New System.Drawing.Size(213, 22)
        Me.miClearProfile.Text = "Clear Saved Default Profile"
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
        'miClearDefaultFields
        '
        Me.miClearDefaultFields.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.miClearDefaultFields.ForeColor = System.Drawing.Color.Black
        Me.miClearDefaultFields.Name = "miClearDefaultFields"
        Me.miClearDefaultFields.Size = New System.Drawing.Size(182, 22)
        Me.miClearDefaultFields.Text = "Confirm Reset Fields"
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
        'PurgeGames
        '
        Me.PurgeGames.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.PurgeGames.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.miPurgeGamesList})
        Me.PurgeGames.ForeColor = System.Drawing.Color.Black
        Me.PurgeGames.Name = "PurgeGames"
        Me.PurgeGames.Size = New System.Drawing.Size(189, 22)
        Me.PurgeGames.Text = "Purge Games List"
        '
        'miPurgeGamesList
        '
        Me.miPurgeGamesList.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.miPurgeGamesList.ForeColor = System.Drawing.Color.Black
        Me.miPurgeGamesList.Name = "miPurgeGamesList"
        Me.miPurgeGamesList.Size = New System.Drawing.Size(212, 22)
        Me.miPurgeGamesList.Text = "Confirm Purge Games List"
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
        'miPurgeIRCProfiles
        '
        Me.miPurgeIRCProfiles.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.miPurgeIRCProfiles.ForeColor = System.Drawing.Color.Black
        Me.miPurgeIRCProfiles.Name = "miPurgeIRCProfiles"
        Me.miPurgeIRCProfiles.Size = New System.Drawing.Size(236, 22)
        Me.miPurgeIRCProfiles.Text = "Confirm Purge IRC Profiles List"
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
        'miPurgeProfiles
        '
        Me.miPurgeProfiles.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.miPurgeProfiles.ForeColor = System.Drawing.Color.Black
        Me.miPurgeProfiles.Name = "miPurgeProfiles"
        Me.miPurgeProfiles.Size = New System.Drawing.Size(228, 22)
        Me.miPurgeProfiles.Text = "Confirm Purge Saved Profiles"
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
        'miCompleteReset
        '
        Me.miCompleteReset.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.miCompleteReset.ForeColor = System.Drawing.Color.Black
        Me.miCompleteReset.Name = "miCompleteReset"
        Me.miCompleteReset.Size = New System.Drawing.Size(204, 22)
        Me.miCompleteReset.Text = "Confirm Complete Reset"
        '
        'miTestMenu
        '
        Me.miTestMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.miTestMode, Me.miDebugMode, Me.miHideTestMenu, Me.miTestButton})
        Me.miTestMenu.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.miTestMenu.ForeColor = System.Drawing.Color.Maroon
        Me.miTestMenu.Name = "miTestMenu"
        Me.miTestMenu.Size = New System.Drawing.Size(77, 20)
        Me.miTestMenu.Text = "Test Menu"
        Me.miTestMenu.Visible = False
        '
        'miTestMode
        '
        Me.miTestMode.BackColor = System.Drawing.SystemColors.ControlDark
        Me.miTestMode.ForeColor = System.Drawing.Color.Maroon
        Me.miTestMode.Name = "miTestMode"
        Me.miTestMode.Size = New System.Drawing.Size(186, 22)
        Me.miTestMode.Text = "Toggle Test Mode"
        '
        'miDebugMode
        '
        Me.miDebugMode.BackColor = System.Drawing.SystemColors.ControlDark
        Me.miDebugMode.ForeColor = System.Drawing.Color.Maroon
        Me.miDebugMode.Name = "miDebugMode"
        Me.miDebugMode.Size = New System.Drawing.Size(186, 22)
        Me.miDebugMode.Text = "Toggle Debug Mode"
        '
        'miHideTestMenu
        '
        Me.miHideTestMenu.BackColor = System.Drawing.SystemColors.ControlDark
        Me.miHideTestMenu.Checked = True
        Me.miHideTestMenu.CheckState = System.Windows.Forms.CheckState.Checked
        Me.miHideTestMenu.ForeColor = System.Drawing.Color.Maroon
        Me.miHideTestMenu.Name = "miHideTestMenu"
        Me.miHideTestMenu.Size = New System.Drawing.Size(186, 22)
        Me.miHideTestMenu.Text = "Hide Test Menu"
        '
        'miTestButton
        '
        Me.miTestButton.BackColor = System.Drawing.SystemColors.ControlDark
        Me.miTestButton.ForeColor = System.Drawing.Color.Maroon
        Me.miTestButton.Name = "miTestButton"
        Me.miTestButton.Size = New System.Drawing.Size(186, 22)
        Me.miTestButton.Text = "testbutton"
        '
        'cbIRCProfiles
        '
        Me.cbIRCProfiles.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.cbIRCProfiles.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbIRCProfiles.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbIRCProfiles.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbIRCProfiles.ForeColor = System.Drawing.Color.LightGray
        Me.cbIRCProfiles.FormattingEnabled = True
        Me.cbIRCProfiles.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbIRCProfiles.Location = New System.Drawing.Point(19, 256)
        Me.cbIRCProfiles.Margin = New System.Windows.Forms.Padding(2)
        Me.cbIRCProfiles.Name = "cbIRCProfiles"
        Me.cbIRCProfiles.Size = New System.Drawing.Size(326, 28)
        Me.cbIRCProfiles.TabIndex = 9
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
        Me.cbProfile.Location = New System.Drawing.Point(12, 125)
        Me.cbProfile.Margin = New System.Windows.Forms.Padding(2)
        Me.cbProfile.Name = "cbProfile"
        Me.cbProfile.Size = New System.Drawing.Size(359, 28)
        Me.cbProfile.TabIndex = 1
        '
        'lblProfile
        '
        Me.lblProfile.AutoSize = True
        Me.lblProfile.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProfile.ForeColor = System.Drawing.Color.Khaki
        Me.lblProfile.Location = New System.Drawing.Point(9, 103)
        Me.lblProfile.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblProfile.Name = "lblProfile"
        Me.lblProfile.Size = New System.Drawing.Size(98, 17)
        Me.lblProfile.TabIndex = 99
        Me.lblProfile.Text = "Server Profile:"
        '
        'lblPath
        '
        Me.lblPath.AutoSize = True
        Me.lblPath.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPath.ForeColor = System.Drawing.Color.Khaki
        Me.lblPath.Location = New System.Drawing.Point(15, 73)
        Me.lblPath.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblPath.Name = "lblPath"
        Me.lblPath.Size = New System.Drawing.Size(98, 17)
        Me.lblPath.TabIndex = 99
        Me.lblPath.Text = "Game or Mod:"
        '
        'btnLaunchSP
        '
        Me.btnLaunchSP.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.btnLaunchSP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLaunchSP.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLaunchSP.ForeColor = System.Drawing.Color.Khaki
        Me.btnLaunchSP.Location = New System.Drawing.Point(12, 477)
        Me.btnLaunchSP.Margin = New System.Windows.Forms.Padding(2)
        Me.btnLaunchSP.Name = "btnLaunchSP"
        Me.btnLaunchSP.Size = New System.Drawing.Size(156, 56)
        Me.btnLaunchSP.TabIndex = 11
        Me.btnLaunchSP.Text = "Launch Single Player"
        Me.btnLaunchSP.UseVisualStyleBackColor = False
        '
        'lblCommands
        '
        Me.lblCommands.AutoSize = True
        Me.lblCommands.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommands.ForeColor = System.Drawing.Color.Khaki
        Me.lblCommands.Location = New System.Drawing.Point(15, 180)
        Me.lblCommands.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblCommands.Name = "lblCommands"
        Me.lblCommands.Size = New System.Drawing.Size(215, 17)
        Me.lblCommands.TabIndex = 99
        Me.lblCommands.Text = "Additional Commands (Optional):"
        '
        'txtCommands
        '
        Me.txtCommands.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtCommands.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCommands.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCommands.ForeColor = System.Drawing.Color.LightGray
        Me.txtCommands.Location = New System.Drawing.Point(19, 202)
        Me.txtCommands.Margin = New System.Windows.Forms.Padding(2)
        Me.txtCommands.Name = "txtCommands"
        Me.txtCommands.Size = New System.Drawing.Size(421, 26)
        Me.txtCommands.TabIndex = 8
        '
        'txtPort
        '
        Me.txtPort.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtPort.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPort.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPort.ForeColor = System.Drawing.Color.LightGray
        Me.txtPort.HidePromptOnLeave = True
        Me.txtPort.Location = New System.Drawing.Point(284, 150)
        Me.txtPort.Mask = "00000"
        Me.txtPort.Name = "txtPort"
        Me.txtPort.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtPort.Size = New System.Drawing.Size(85, 26)
        Me.txtPort.TabIndex = 6
        Me.txtPort.ValidatingType = GetType(Integer)
        '
        'lblIP
        '
        Me.lblIP.AutoSize = True
        Me.lblIP.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIP.ForeColor = System.Drawing.Color.Khaki
        Me.lblIP.Location = New System.Drawing.Point(15, 128)
        Me.lblIP.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblIP.Name = "lblIP"
        Me.lblIP.Size = New System.Drawing.Size(155, 17)
        Me.lblIP.TabIndex = 99
        Me.lblIP.Text = "Server IP or Hostname:"
        '
        'cbGames
        '
        Me.cbGames.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.cbGames.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbGames.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbGames.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbGames.ForeColor = System.Drawing.Color.LightGray
        Me.cbGames.FormattingEnabled = True
        Me.cbGames.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbGames.Location = New System.Drawing.Point(18, 94)
        Me.cbGames.Margin = New System.Windows.Forms.Padding(2)
        Me.cbGames.Name = "cbGames"
        Me.cbGames.Size = New System.Drawing.Size(327, 28)
        Me.cbGames.TabIndex = 4
        '
        'lblPort
        '
        Me.lblPort.AutoSize = True
        Me.lblPort.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPort.ForeColor = System.Drawing.Color.Khaki
        Me.lblPort.Location = New System.Drawing.Point(282, 128)
        Me.lblPort.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblPort.Name = "lblPort"
        Me.lblPort.Size = New System.Drawing.Size(84, 17)
        Me.lblPort.TabIndex = 99
        Me.lblPort.Text = "Server Port:"
        '
        'btnConnect
        '
        Me.btnConnect.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.btnConnect.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnConnect.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnConnect.ForeColor = System.Drawing.Color.Khaki
        Me.btnConnect.Location = New System.Drawing.Point(188, 476)
        Me.btnConnect.Margin = New System.Windows.Forms.Padding(2)
        Me.btnConnect.Name = "btnConnect"
        Me.btnConnect.Size = New System.Drawing.Size(278, 56)
        Me.btnConnect.TabIndex = 10
        Me.btnConnect.Text = "Connect"
        Me.btnConnect.UseVisualStyleBackColor = False
        '
        'txtIP
        '
        Me.txtIP.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtIP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtIP.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIP.ForeColor = System.Drawing.Color.LightGray
        Me.txtIP.Location = New System.Drawing.Point(19, 150)
        Me.txtIP.Margin = New System.Windows.Forms.Padding(2)
        Me.txtIP.Name = "txtIP"
        Me.txtIP.Size = New System.Drawing.Size(260, 26)
        Me.txtIP.TabIndex = 5
        '
        'lblNick
        '
        Me.lblNick.AutoSize = True
        Me.lblNick.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNick.ForeColor = System.Drawing.Color.Khaki
        Me.lblNick.Location = New System.Drawing.Point(14, 19)
        Me.lblNick.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblNick.Name = "lblNick"
        Me.lblNick.Size = New System.Drawing.Size(74, 17)
        Me.lblNick.TabIndex = 99
        Me.lblNick.Text = "Nickname:"
        '
        'txtNick
        '
        Me.txtNick.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtNick.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNick.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNick.ForeColor = System.Drawing.Color.LightGray
        Me.txtNick.Location = New System.Drawing.Point(18, 41)
        Me.txtNick.Margin = New System.Windows.Forms.Padding(2)
        Me.txtNick.Name = "txtNick"
        Me.txtNick.Size = New System.Drawing.Size(253, 26)
        Me.txtNick.TabIndex = 2
        '
        'lblPass
        '
        Me.lblPass.AutoSize = True
        Me.lblPass.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPass.ForeColor = System.Drawing.Color.Khaki
        Me.lblPass.Location = New System.Drawing.Point(273, 19)
        Me.lblPass.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblPass.Name = "lblPass"
        Me.lblPass.Size = New System.Drawing.Size(119, 17)
        Me.lblPass.TabIndex = 99
        Me.lblPass.Text = "Server Password:"
        '
        'txtPass
        '
        Me.txtPass.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtPass.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPass.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPass.ForeColor = System.Drawing.Color.LightGray
        Me.txtPass.Location = New System.Drawing.Point(275, 41)
        Me.txtPass.Margin = New System.Windows.Forms.Padding(2)
        Me.txtPass.Name = "txtPass"
        Me.txtPass.Size = New System.Drawing.Size(165, 26)
        Me.txtPass.TabIndex = 3
        '
        'btnGSA
        '
        Me.btnGSA.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.btnGSA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnGSA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGSA.ForeColor = System.Drawing.Color.Khaki
        Me.btnGSA.Location = New System.Drawing.Point(374, 148)
        Me.btnGSA.Margin = New System.Windows.Forms.Padding(2)
        Me.btnGSA.Name = "btnGSA"
        Me.btnGSA.Size = New System.Drawing.Size(66, 28)
        Me.btnGSA.TabIndex = 7
        Me.btnGSA.Text = "GSA"
        Me.btnGSA.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Khaki
        Me.Label1.Location = New System.Drawing.Point(15, 234)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(78, 17)
        Me.Label1.TabIndex = 99
        Me.Label1.Text = "IRC Profile:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.pbEditIRCProfile)
        Me.GroupBox1.Controls.Add(Me.pbDeleteIRCProfile)
        Me.GroupBox1.Controls.Add(Me.pbEditGame)
        Me.GroupBox1.Controls.Add(Me.pbAddIRCProfile)
        Me.GroupBox1.Controls.Add(Me.pbDeleteGame)
        Me.GroupBox1.Controls.Add(Me.btnGSA)
        Me.GroupBox1.Controls.Add(Me.pbAddGame)
        Me.GroupBox1.Controls.Add(Me.lblNick)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.cbIRCProfiles)
        Me.GroupBox1.Controls.Add(Me.txtPass)
        Me.GroupBox1.Controls.Add(Me.lblPath)
        Me.GroupBox1.Controls.Add(Me.lblPass)
        Me.GroupBox1.Controls.Add(Me.txtNick)
        Me.GroupBox1.Controls.Add(Me.txtIP)
        Me.GroupBox1.Controls.Add(Me.lblCommands)
        Me.GroupBox1.Controls.Add(Me.lblPort)
        Me.GroupBox1.Controls.Add(Me.txtCommands)
        Me.GroupBox1.Controls.Add(Me.cbGames)
        Me.GroupBox1.Controls.Add(Me.txtPort)
        Me.GroupBox1.Controls.Add(Me.lblIP)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Khaki
        Me.GroupBox1.Location = New System.Drawing.Point(12, 165)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(454, 301)
        Me.GroupBox1.TabIndex = 99
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Connection Properties:"
        '
        'pbEditIRCProfile
        '
        Me.pbEditIRCProfile.Image = My.Resources.Resources.dots
        Me.pbEditIRCProfile.Location = New System.Drawing.Point(410, 256)
        Me.pbEditIRCProfile.Name = "pbEditIRCProfile"
        Me.pbEditIRCProfile.Size = New System.Drawing.Size(30, 28)
        Me.pbEditIRCProfile.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbEditIRCProfile.TabIndex = 104
        Me.pbEditIRCProfile.TabStop = False
        '
        'pbDeleteIRCProfile
        '
        Me.pbDeleteIRCProfile.Image = My.Resources.Resources.remove2
        Me.pbDeleteIRCProfile.Location = New System.Drawing.Point(380, 256)
        Me.pbDeleteIRCProfile.Name = "pbDeleteIRCProfile"
        Me.pbDeleteIRCProfile.Size = New System.Drawing.Size(30, 28)
        Me.pbDeleteIRCProfile.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbDeleteIRCProfile.TabIndex = 105
        Me.pbDeleteIRCProfile.TabStop = False
        '
        'pbEditGame
        '
        Me.pbEditGame.Image = My.Resources.Resources.dots
        Me.pbEditGame.Location = New System.Drawing.Point(410, 94)
        Me.pbEditGame.Name = "pbEditGame"
        Me.pbEditGame.Size = New System.Drawing.Size(30, 28)
        Me.pbEditGame.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbEditGame.TabIndex = 103
        Me.pbEditGame.TabStop = False
        '
        'pbAddIRCProfile
        '
        Me.pbAddIRCProfile.Image = My.Resources.Resources.add
        Me.pbAddIRCProfile.Location = New System.Drawing.Point(350, 256)
        Me.pbAddIRCProfile.Name = "pbAddIRCProfile"
        Me.pbAddIRCProfile.Size = New System.Drawing.Size(30, 28)
        Me.pbAddIRCProfile.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbAddIRCProfile.TabIndex = 104
        Me.pbAddIRCProfile.TabStop = False
        '
        'pbDeleteGame
        '
        Me.pbDeleteGame.Image = My.Resources.Resources.remove2
        Me.pbDeleteGame.Location = New System.Drawing.Point(380, 94)
        Me.pbDeleteGame.Name = "pbDeleteGame"
        Me.pbDeleteGame.Size = New System.Drawing.Size(30, 28)
        Me.pbDeleteGame.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbDeleteGame.TabIndex = 103
        Me.pbDeleteGame.TabStop = False
        '
        'pbAddGame
        '
        Me.pbAddGame.Image = My.Resources.Resources.add
        Me.pbAddGame.Location = New System.Drawing.Point(350, 94)
        Me.pbAddGame.Name = "pbAddGame"
        Me.pbAddGame.Size = New System.Drawing.Size(30, 28)
        Me.pbAddGame.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbAddGame.TabIndex = 102
        Me.pbAddGame.TabStop = False
        '
        'pbSaveAsNewServerProfile
        '
        Me.pbSaveAsNewServerProfile.Image = My.Resources.Resources.add
        Me.pbSaveAsNewServerProfile.Location = New System.Drawing.Point(376, 125)
        Me.pbSaveAsNewServerProfile.Name = "pbSaveAsNewServerProfile"
        Me.pbSaveAsNewServerProfile.Size = New System.Drawing.Size(30, 28)
        Me.pbSaveAsNewServerProfile.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbSaveAsNewServerProfile.TabIndex = 100
        Me.pbSaveAsNewServerProfile.TabStop = False
        '
        'pbDeleteServerProfile
        '
        Me.pbDeleteServerProfile.Image = My.Resources.Resources.remove2
        Me.pbDeleteServerProfile.Location = New System.Drawing.Point(406, 125)
        Me.pbDeleteServerProfile.Name = "pbDeleteServerProfile"
        Me.pbDeleteServerProfile.Size = New System.Drawing.Size(30, 28)
        Me.pbDeleteServerProfile.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbDeleteServerProfile.TabIndex = 101
        Me.pbDeleteServerProfile.TabStop = False
        '
        'pbEditServerProfile
        '
        Me.pbEditServerProfile.Image = My.Resources.Resources.dots
        Me.pbEditServerProfile.Location = New System.Drawing.Point(436, 125)
        Me.pbEditServerProfile.Name = "pbEditServerProfile"
        Me.pbEditServerProfile.Size = New System.Drawing.Size(30, 28)
        Me.pbEditServerProfile.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbEditServerProfile.TabIndex = 102
        Me.pbEditServerProfile.TabStop = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(46, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(478, 547)
        Me.Controls.Add(Me.pbEditServerProfile)
        Me.Controls.Add(Me.pbDeleteServerProfile)
        Me.Controls.Add(Me.pbSaveAsNewServerProfile)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnLaunchSP)
        Me.Controls.Add(Me.btnConnect)
        Me.Controls.Add(Me.cbProfile)
        Me.Controls.Add(Me.lblProfile)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.lblVersion)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.PictureBox1)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Asterisk"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.pbEditIRCProfile, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbDeleteIRCProfile, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbEditGame, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbAddIRCProfile, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbDeleteGame, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbAddGame, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbSaveAsNewServerProfile, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbDeleteServerProfile, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbEditServerProfile, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miAbout As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miClose1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miReport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ThemeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cbTheme As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents miClose2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miConfigureGameOptions As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miTestMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miTestMode As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miDebugMode As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miSave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miAddGame As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miAddServerProfile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miAddIRCProfile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miEditGame As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miEditServerProfile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miEditIRCProfile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miDeleteGame As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miDeleteServerProfile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miDeleteIRCProfile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblPath As System.Windows.Forms.Label
    Friend WithEvents btnLaunchSP As System.Windows.Forms.Button
    Friend WithEvents lblCommands As System.Windows.Forms.Label
    Friend WithEvents txtCommands As System.Windows.Forms.TextBox
    Friend WithEvents txtPort As System.Windows.Forms.MaskedTextBox
    Friend WithEvents lblIP As System.Windows.Forms.Label
    Friend WithEvents cbGames As System.Windows.Forms.ComboBox
    Friend WithEvents lblPort As System.Windows.Forms.Label
    Friend WithEvents btnConnect As System.Windows.Forms.Button
    Friend WithEvents txtIP As System.Windows.Forms.TextBox
    Friend WithEvents lblNick As System.Windows.Forms.Label
    Friend WithEvents txtNick As System.Windows.Forms.TextBox
    Friend WithEvents lblPass As System.Windows.Forms.Label
    Friend WithEvents txtPass As System.Windows.Forms.TextBox
    Friend WithEvents cbIRCProfiles As System.Windows.Forms.ComboBox
    Friend WithEvents lblProfile As System.Windows.Forms.Label
    Friend WithEvents miSaveLast As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ResetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnGSA As System.Windows.Forms.Button
    Friend WithEvents miOpenGameFolder As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miHideTestMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConfigurePrelaunchApplicationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miEnablePreLaunchApp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miSetPreLaunchApp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConfigurePostlaunchApplicationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miEnablePostLaunchApp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miSetPostLaunchApp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miShowPreLaunchApp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miShowPostLaunchApp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miTestButton As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miAuth As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UseAtYourOwnRiskToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PurgeGames As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miPurgeGamesList As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PurgeIRC As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miPurgeIRCProfiles As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PurgeProfiles As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miPurgeProfiles As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CompleteResetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miCompleteReset As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miClearProfile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClearSavedFormDataToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miClearDefaultFields As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents pbSaveAsNewServerProfile As System.Windows.Forms.PictureBox
    Friend WithEvents pbDeleteServerProfile As System.Windows.Forms.PictureBox
    Friend WithEvents pbDeleteIRCProfile As System.Windows.Forms.PictureBox
    Friend WithEvents pbAddIRCProfile As System.Windows.Forms.PictureBox
    Friend WithEvents pbDeleteGame As System.Windows.Forms.PictureBox
    Friend WithEvents pbAddGame As System.Windows.Forms.PictureBox
    Friend WithEvents cbProfile As System.Windows.Forms.ComboBox
    Friend WithEvents pbEditServerProfile As System.Windows.Forms.PictureBox
    Friend WithEvents pbEditIRCProfile As System.Windows.Forms.PictureBox
    Friend WithEvents pbEditGame As System.Windows.Forms.PictureBox
    Friend WithEvents Separator1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Separator2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReturnKeyBehaviorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miLaunchSinglePlayerOption As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miConnectToServerOption As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miDoNothingOption As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ThisIsTheLastBuildThatContainsTheLegacyThemeCodeILeftItInForTehLulzThisTimevToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GoAheadPlayWithItYouKnowYouWantToSeeAllThoseBeautifulBrokenColorsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FenriZoDidAReallyGoodJobHonestlyItsJustADifficultFeatureToPerfectAndMaintainToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ThisOldMenuWillGoAwayInTheNextBuildTooSoLongToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ThisOldMenuWillGoAwayInTheNextBuildTooSoLongToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
