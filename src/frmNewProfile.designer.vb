<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNewProfile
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNewProfile))
        Me.FileSystemWatcher1 = New System.IO.FileSystemWatcher()
        Me.lblNick = New System.Windows.Forms.Label()
        Me.txtNick = New System.Windows.Forms.TextBox()
        Me.btnAddGame = New System.Windows.Forms.Button()
        Me.lblGame = New System.Windows.Forms.Label()
        Me.lblPass = New System.Windows.Forms.Label()
        Me.txtPass = New System.Windows.Forms.TextBox()
        Me.lblIP = New System.Windows.Forms.Label()
        Me.lblPort = New System.Windows.Forms.Label()
        Me.txtIP = New System.Windows.Forms.TextBox()
        Me.txtServerName = New System.Windows.Forms.TextBox()
        Me.lblServerName = New System.Windows.Forms.Label()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.lblCommands = New System.Windows.Forms.Label()
        Me.txtCommands = New System.Windows.Forms.TextBox()
        Me.cbGames = New System.Windows.Forms.ComboBox()
        Me.txtPort = New System.Windows.Forms.MaskedTextBox()
        Me.cbIRCProfiles = New System.Windows.Forms.ComboBox()
        Me.btnAddIRC = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.FileSystemWatcher1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FileSystemWatcher1
        '
        Me.FileSystemWatcher1.EnableRaisingEvents = True
        Me.FileSystemWatcher1.SynchronizingObject = Me
        '
        'lblNick
        '
        Me.lblNick.AutoSize = True
        Me.lblNick.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNick.Location = New System.Drawing.Point(15, 14)
        Me.lblNick.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblNick.Name = "lblNick"
        Me.lblNick.Size = New System.Drawing.Size(74, 17)
        Me.lblNick.TabIndex = 17
        Me.lblNick.Text = "Nickname:"
        '
        'txtNick
        '
        Me.txtNick.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtNick.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNick.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNick.ForeColor = System.Drawing.Color.LightGray
        Me.txtNick.Location = New System.Drawing.Point(18, 36)
        Me.txtNick.Margin = New System.Windows.Forms.Padding(2)
        Me.txtNick.Name = "txtNick"
        Me.txtNick.Size = New System.Drawing.Size(218, 26)
        Me.txtNick.TabIndex = 1
        '
        'btnAddGame
        '
        Me.btnAddGame.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.btnAddGame.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddGame.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddGame.Location = New System.Drawing.Point(351, 88)
        Me.btnAddGame.Margin = New System.Windows.Forms.Padding(2)
        Me.btnAddGame.Name = "btnAddGame"
        Me.btnAddGame.Size = New System.Drawing.Size(55, 28)
        Me.btnAddGame.TabIndex = 4
        Me.btnAddGame.Text = "Add..."
        Me.btnAddGame.UseVisualStyleBackColor = False
        '
        'lblGame
        '
        Me.lblGame.AutoSize = True
        Me.lblGame.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGame.Location = New System.Drawing.Point(15, 66)
        Me.lblGame.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblGame.Name = "lblGame"
        Me.lblGame.Size = New System.Drawing.Size(129, 17)
        Me.lblGame.TabIndex = 22
        Me.lblGame.Text = "Game or Mod Title:"
        '
        'lblPass
        '
        Me.lblPass.AutoSize = True
        Me.lblPass.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPass.Location = New System.Drawing.Point(240, 14)
        Me.lblPass.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblPass.Name = "lblPass"
        Me.lblPass.Size = New System.Drawing.Size(119, 17)
        Me.lblPass.TabIndex = 28
        Me.lblPass.Text = "Server Password:"
        '
        'txtPass
        '
        Me.txtPass.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtPass.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPass.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPass.ForeColor = System.Drawing.Color.LightGray
        Me.txtPass.Location = New System.Drawing.Point(243, 36)
        Me.txtPass.Margin = New System.Windows.Forms.Padding(2)
        Me.txtPass.Name = "txtPass"
        Me.txtPass.Size = New System.Drawing.Size(163, 26)
        Me.txtPass.TabIndex = 2
        '
        'lblIP
        '
        Me.lblIP.AutoSize = True
        Me.lblIP.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIP.Location = New System.Drawing.Point(15, 121)
        Me.lblIP.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblIP.Name = "lblIP"
        Me.lblIP.Size = New System.Drawing.Size(155, 17)
        Me.lblIP.TabIndex = 24
        Me.lblIP.Text = "Server IP or Hostname:"
        '
        'lblPort
        '
        Me.lblPort.AutoSize = True
        Me.lblPort.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPort.Location = New System.Drawing.Point(318, 121)
        Me.lblPort.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblPort.Name = "lblPort"
        Me.lblPort.Size = New System.Drawing.Size(84, 17)
        Me.lblPort.TabIndex = 27
        Me.lblPort.Text = "Server Port:"
        '
        'txtIP
        '
        Me.txtIP.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtIP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtIP.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIP.ForeColor = System.Drawing.Color.LightGray
        Me.txtIP.Location = New System.Drawing.Point(18, 143)
        Me.txtIP.Margin = New System.Windows.Forms.Padding(2)
        Me.txtIP.Name = "txtIP"
        Me.txtIP.Size = New System.Drawing.Size(296, 26)
        Me.txtIP.TabIndex = 5
        '
        'txtServerName
        '
        Me.txtServerName.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtServerName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtServerName.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtServerName.ForeColor = System.Drawing.Color.LightGray
        Me.txtServerName.Location = New System.Drawing.Point(18, 307)
        Me.txtServerName.Margin = New System.Windows.Forms.Padding(2)
        Me.txtServerName.Name = "txtServerName"
        Me.txtServerName.Size = New System.Drawing.Size(388, 26)
        Me.txtServerName.TabIndex = 10
        '
        'lblServerName
        '
        Me.lblServerName.AutoSize = True
        Me.lblServerName.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblServerName.Location = New System.Drawing.Point(15, 285)
        Me.lblServerName.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblServerName.Name = "lblServerName"
        Me.lblServerName.Size = New System.Drawing.Size(95, 17)
        Me.lblServerName.TabIndex = 31
        Me.lblServerName.Text = "Server Name:"
        '
        'btnSave
        '
        Me.btnSave.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Location = New System.Drawing.Point(126, 345)
        Me.btnSave.Margin = New System.Windows.Forms.Padding(2)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(160, 28)
        Me.btnSave.TabIndex = 11
        Me.btnSave.Text = "Save New Profile"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'lblCommands
        '
        Me.lblCommands.AutoSize = True
        Me.lblCommands.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommands.Location = New System.Drawing.Point(15, 175)
        Me.lblCommands.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblCommands.Name = "lblCommands"
        Me.lblCommands.Size = New System.Drawing.Size(215, 17)
        Me.lblCommands.TabIndex = 35
        Me.lblCommands.Text = "Additional Commands (Optional):"
        '
        'txtCommands
        '
        Me.txtCommands.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtCommands.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCommands.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCommands.ForeColor = System.Drawing.Color.LightGray
        Me.txtCommands.Location = New System.Drawing.Point(19, 197)
        Me.txtCommands.Margin = New System.Windows.Forms.Padding(2)
        Me.txtCommands.Name = "txtCommands"
        Me.txtCommands.Size = New System.Drawing.Size(387, 26)
        Me.txtCommands.TabIndex = 7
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
        Me.cbGames.Location = New System.Drawing.Point(18, 88)
        Me.cbGames.Margin = New System.Windows.Forms.Padding(2)
        Me.cbGames.Name = "cbGames"
        Me.cbGames.Size = New System.Drawing.Size(325, 28)
        Me.cbGames.TabIndex = 3
        '
        'txtPort
        '
        Me.txtPort.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtPort.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPort.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPort.ForeColor = System.Drawing.Color.LightGray
        Me.txtPort.Location = New System.Drawing.Point(321, 143)
        Me.txtPort.Mask = "00000"
        Me.txtPort.Name = "txtPort"
        Me.txtPort.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtPort.Size = New System.Drawing.Size(85, 26)
        Me.txtPort.TabIndex = 6
        Me.txtPort.ValidatingType = GetType(Integer)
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
        Me.cbIRCProfiles.Location = New System.Drawing.Point(18, 251)
        Me.cbIRCProfiles.Margin = New System.Windows.Forms.Padding(2)
        Me.cbIRCProfiles.Name = "cbIRCProfiles"
        Me.cbIRCProfiles.Size = New System.Drawing.Size(325, 28)
        Me.cbIRCProfiles.TabIndex = 8
        '
        'btnAddIRC
        '
        Me.btnAddIRC.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.btnAddIRC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddIRC.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddIRC.Location = New System.Drawing.Point(351, 251)
        Me.btnAddIRC.Margin = New System.Windows.Forms.Padding(2)
        Me.btnAddIRC.Name = "btnAddIRC"
        Me.btnAddIRC.Size = New System.Drawing.Size(55, 28)
        Me.btnAddIRC.TabIndex = 9
        Me.btnAddIRC.Text = "Add..."
        Me.btnAddIRC.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(15, 229)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(113, 17)
        Me.Label1.TabIndex = 38
        Me.Label1.Text = "IRC !auth Profile:"
        '
        'frmNewProfile
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(46, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(424, 389)
        Me.Controls.Add(Me.cbIRCProfiles)
        Me.Controls.Add(Me.btnAddIRC)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtPort)
        Me.Controls.Add(Me.cbGames)
        Me.Controls.Add(Me.lblCommands)
        Me.Controls.Add(Me.txtCommands)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.txtServerName)
        Me.Controls.Add(Me.lblServerName)
        Me.Controls.Add(Me.lblNick)
        Me.Controls.Add(Me.txtNick)
        Me.Controls.Add(Me.btnAddGame)
        Me.Controls.Add(Me.lblGame)
        Me.Controls.Add(Me.lblPass)
        Me.Controls.Add(Me.txtPass)
        Me.Controls.Add(Me.lblIP)
        Me.Controls.Add(Me.lblPort)
        Me.Controls.Add(Me.txtIP)
        Me.ForeColor = System.Drawing.Color.Khaki
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmNewProfile"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "New Profile"
        CType(Me.FileSystemWatcher1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FileSystemWatcher1 As System.IO.FileSystemWatcher
    Friend WithEvents txtNick As System.Windows.Forms.TextBox
    Friend WithEvents btnAddGame As System.Windows.Forms.Button
    Friend WithEvents lblGame As System.Windows.Forms.Label
    Friend WithEvents lblPass As System.Windows.Forms.Label
    Friend WithEvents txtPass As System.Windows.Forms.TextBox
    Friend WithEvents lblIP As System.Windows.Forms.Label
    Friend WithEvents lblPort As System.Windows.Forms.Label
    Friend WithEvents txtIP As System.Windows.Forms.TextBox
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents txtServerName As System.Windows.Forms.TextBox
    Friend WithEvents lblServerName As System.Windows.Forms.Label
    Friend WithEvents lblNick As System.Windows.Forms.Label
    Friend WithEvents lblCommands As System.Windows.Forms.Label
    Friend WithEvents txtCommands As System.Windows.Forms.TextBox
    Friend WithEvents cbGames As System.Windows.Forms.ComboBox
    Friend WithEvents txtPort As System.Windows.Forms.MaskedTextBox
    Friend WithEvents cbIRCProfiles As System.Windows.Forms.ComboBox
    Friend WithEvents btnAddIRC As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
