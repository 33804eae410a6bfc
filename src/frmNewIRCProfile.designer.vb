<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNewIRCProfile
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNewIRCProfile))
        Me.txtPort = New System.Windows.Forms.MaskedTextBox()
        Me.lblCommands = New System.Windows.Forms.Label()
        Me.txtBotName = New System.Windows.Forms.TextBox()
        Me.lblNick = New System.Windows.Forms.Label()
        Me.txtNick = New System.Windows.Forms.TextBox()
        Me.lblPass = New System.Windows.Forms.Label()
        Me.txtPass = New System.Windows.Forms.TextBox()
        Me.lblIP = New System.Windows.Forms.Label()
        Me.lblPort = New System.Windows.Forms.Label()
        Me.txtIP = New System.Windows.Forms.TextBox()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'txtPort
        '
        Me.txtPort.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtPort.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPort.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPort.ForeColor = System.Drawing.Color.LightGray
        Me.txtPort.Location = New System.Drawing.Point(323, 87)
        Me.txtPort.Mask = "00000"
        Me.txtPort.Name = "txtPort"
        Me.txtPort.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtPort.Size = New System.Drawing.Size(85, 26)
        Me.txtPort.TabIndex = 4
        Me.txtPort.ValidatingType = GetType(Integer)
        '
        'lblCommands
        '
        Me.lblCommands.AutoSize = True
        Me.lblCommands.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommands.Location = New System.Drawing.Point(17, 119)
        Me.lblCommands.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblCommands.Name = "lblCommands"
        Me.lblCommands.Size = New System.Drawing.Size(100, 17)
        Me.lblCommands.TabIndex = 45
        Me.lblCommands.Text = "IRC Bot Name:"
        '
        'txtBotName
        '
        Me.txtBotName.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtBotName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBotName.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBotName.ForeColor = System.Drawing.Color.LightGray
        Me.txtBotName.Location = New System.Drawing.Point(21, 141)
        Me.txtBotName.Margin = New System.Windows.Forms.Padding(2)
        Me.txtBotName.Name = "txtBotName"
        Me.txtBotName.Size = New System.Drawing.Size(387, 26)
        Me.txtBotName.TabIndex = 5
        '
        'lblNick
        '
        Me.lblNick.AutoSize = True
        Me.lblNick.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNick.Location = New System.Drawing.Point(17, 11)
        Me.lblNick.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblNick.Name = "lblNick"
        Me.lblNick.Size = New System.Drawing.Size(100, 17)
        Me.lblNick.TabIndex = 41
        Me.lblNick.Text = "IRC Nickname:"
        '
        'txtNick
        '
        Me.txtNick.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtNick.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNick.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNick.ForeColor = System.Drawing.Color.LightGray
        Me.txtNick.Location = New System.Drawing.Point(20, 33)
        Me.txtNick.Margin = New System.Windows.Forms.Padding(2)
        Me.txtNick.Name = "txtNick"
        Me.txtNick.Size = New System.Drawing.Size(218, 26)
        Me.txtNick.TabIndex = 1
        '
        'lblPass
        '
        Me.lblPass.AutoSize = True
        Me.lblPass.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPass.Location = New System.Drawing.Point(242, 11)
        Me.lblPass.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblPass.Name = "lblPass"
        Me.lblPass.Size = New System.Drawing.Size(99, 17)
        Me.lblPass.TabIndex = 44
        Me.lblPass.Text = "IRC Password:"
        '
        'txtPass
        '
        Me.txtPass.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtPass.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPass.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPass.ForeColor = System.Drawing.Color.LightGray
        Me.txtPass.Location = New System.Drawing.Point(245, 33)
        Me.txtPass.Margin = New System.Windows.Forms.Padding(2)
        Me.txtPass.Name = "txtPass"
        Me.txtPass.Size = New System.Drawing.Size(163, 26)
        Me.txtPass.TabIndex = 2
        '
        'lblIP
        '
        Me.lblIP.AutoSize = True
        Me.lblIP.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIP.Location = New System.Drawing.Point(17, 65)
        Me.lblIP.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblIP.Name = "lblIP"
        Me.lblIP.Size = New System.Drawing.Size(181, 17)
        Me.lblIP.TabIndex = 42
        Me.lblIP.Text = "IRC Server IP or Hostname:"
        '
        'lblPort
        '
        Me.lblPort.AutoSize = True
        Me.lblPort.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPort.Location = New System.Drawing.Point(320, 65)
        Me.lblPort.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblPort.Name = "lblPort"
        Me.lblPort.Size = New System.Drawing.Size(64, 17)
        Me.lblPort.TabIndex = 43
        Me.lblPort.Text = "IRC Port:"
        '
        'txtIP
        '
        Me.txtIP.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtIP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtIP.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIP.ForeColor = System.Drawing.Color.LightGray
        Me.txtIP.Location = New System.Drawing.Point(20, 87)
        Me.txtIP.Margin = New System.Windows.Forms.Padding(2)
        Me.txtIP.Name = "txtIP"
        Me.txtIP.Size = New System.Drawing.Size(296, 26)
        Me.txtIP.TabIndex = 3
        '
        'btnSave
        '
        Me.btnSave.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Location = New System.Drawing.Point(130, 180)
        Me.btnSave.Margin = New System.Windows.Forms.Padding(2)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(160, 28)
        Me.btnSave.TabIndex = 6
        Me.btnSave.Text = "Save New Profile"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'frmNewIRCProfile
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(46, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(424, 222)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.txtPort)
        Me.Controls.Add(Me.lblCommands)
        Me.Controls.Add(Me.txtBotName)
        Me.Controls.Add(Me.lblNick)
        Me.Controls.Add(Me.txtNick)
        Me.Controls.Add(Me.lblPass)
        Me.Controls.Add(Me.txtPass)
        Me.Controls.Add(Me.lblIP)
        Me.Controls.Add(Me.lblPort)
        Me.Controls.Add(Me.txtIP)
        Me.ForeColor = System.Drawing.Color.Khaki
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmNewIRCProfile"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "New IRC Profile"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtPort As System.Windows.Forms.MaskedTextBox
    Friend WithEvents lblCommands As System.Windows.Forms.Label
    Friend WithEvents txtBotName As System.Windows.Forms.TextBox
    Friend WithEvents lblNick As System.Windows.Forms.Label
    Friend WithEvents txtNick As System.Windows.Forms.TextBox
    Friend WithEvents lblPass As System.Windows.Forms.Label
    Friend WithEvents txtPass As System.Windows.Forms.TextBox
    Friend WithEvents lblIP As System.Windows.Forms.Label
    Friend WithEvents lblPort As System.Windows.Forms.Label
    Friend WithEvents txtIP As System.Windows.Forms.TextBox
    Friend WithEvents btnSave As System.Windows.Forms.Button
End Class
