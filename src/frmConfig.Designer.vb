<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConfig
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConfig))
        Me.gbAdvGfx = New System.Windows.Forms.GroupBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.SceneShaderDetailTrack = New System.Windows.Forms.TrackBar()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.ShaderDetailTrack = New System.Windows.Forms.TrackBar()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LOD_Budget = New System.Windows.Forms.TrackBar()
        Me.Particle_DetailTrack = New System.Windows.Forms.TrackBar()
        Me.Shadow_ModeTrack = New System.Windows.Forms.TrackBar()
        Me.Texture_ResolutionTrack = New System.Windows.Forms.TrackBar()
        Me.Surface_Effect_DetailTrack = New System.Windows.Forms.TrackBar()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Static_ProjectorsCheck = New System.Windows.Forms.CheckBox()
        Me.Shadow_ResolutionCheck = New System.Windows.Forms.CheckBox()
        Me.Texture_Filter_ModeList = New System.Windows.Forms.ComboBox()
        Me.Prelit_ModeList = New System.Windows.Forms.ComboBox()
        Me.DeviceName = New System.Windows.Forms.ListBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RenderDeviceHeightWidth = New System.Windows.Forms.TrackBar()
        Me.RenderDeviceForceVSync = New System.Windows.Forms.CheckBox()
        Me.RenderDeviceWindowed = New System.Windows.Forms.CheckBox()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnApply = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.gbAdvGfx.SuspendLayout()
        CType(Me.SceneShaderDetailTrack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShaderDetailTrack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LOD_Budget, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Particle_DetailTrack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Shadow_ModeTrack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Texture_ResolutionTrack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Surface_Effect_DetailTrack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RenderDeviceHeightWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gbAdvGfx
        '
        Me.gbAdvGfx.Controls.Add(Me.Label24)
        Me.gbAdvGfx.Controls.Add(Me.Label25)
        Me.gbAdvGfx.Controls.Add(Me.Label26)
        Me.gbAdvGfx.Controls.Add(Me.SceneShaderDetailTrack)
        Me.gbAdvGfx.Controls.Add(Me.Label21)
        Me.gbAdvGfx.Controls.Add(Me.Label22)
        Me.gbAdvGfx.Controls.Add(Me.Label23)
        Me.gbAdvGfx.Controls.Add(Me.ShaderDetailTrack)
        Me.gbAdvGfx.Controls.Add(Me.Label19)
        Me.gbAdvGfx.Controls.Add(Me.Label18)
        Me.gbAdvGfx.Controls.Add(Me.Label17)
        Me.gbAdvGfx.Controls.Add(Me.Label16)
        Me.gbAdvGfx.Controls.Add(Me.Label15)
        Me.gbAdvGfx.Controls.Add(Me.Label13)
        Me.gbAdvGfx.Controls.Add(Me.Label12)
        Me.gbAdvGfx.Controls.Add(Me.Label11)
        Me.gbAdvGfx.Controls.Add(Me.Label10)
        Me.gbAdvGfx.Controls.Add(Me.Label9)
        Me.gbAdvGfx.Controls.Add(Me.Label8)
        Me.gbAdvGfx.Controls.Add(Me.Label7)
        Me.gbAdvGfx.Controls.Add(Me.Label6)
        Me.gbAdvGfx.Controls.Add(Me.Label3)
        Me.gbAdvGfx.Controls.Add(Me.Label2)
        Me.gbAdvGfx.Controls.Add(Me.LOD_Budget)
        Me.gbAdvGfx.Controls.Add(Me.Particle_DetailTrack)
        Me.gbAdvGfx.Controls.Add(Me.Shadow_ModeTrack)
        Me.gbAdvGfx.Controls.Add(Me.Texture_ResolutionTrack)
        Me.gbAdvGfx.Controls.Add(Me.Surface_Effect_DetailTrack)
        Me.gbAdvGfx.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbAdvGfx.Location = New System.Drawing.Point(14, 266)
        Me.gbAdvGfx.Name = "gbAdvGfx"
        Me.gbAdvGfx.Size = New System.Drawing.Size(423, 363)
        Me.gbAdvGfx.TabIndex = 0
        Me.gbAdvGfx.TabStop = False
        Me.gbAdvGfx.Text = "Advanced Graphics Settings"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(25, 314)
        Me.Label24.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(163, 18)
        Me.Label24.TabIndex = 69
        Me.Label24.Text = "Post Processing Detail:"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(199, 314)
        Me.Label25.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(36, 18)
        Me.Label25.TabIndex = 68
        Me.Label25.Text = "Low"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(358, 314)
        Me.Label26.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(38, 18)
        Me.Label26.TabIndex = 67
        Me.Label26.Text = "High"
        '
        'SceneShaderDetailTrack
        '
        Me.SceneShaderDetailTrack.LargeChange = 1
        Me.SceneShaderDetailTrack.Location = New System.Drawing.Point(242, 314)
        Me.SceneShaderDetailTrack.Margin = New System.Windows.Forms.Padding(2)
        Me.SceneShaderDetailTrack.Maximum = 3
        Me.SceneShaderDetailTrack.Name = "SceneShaderDetailTrack"
        Me.SceneShaderDetailTrack.Size = New System.Drawing.Size(112, 45)
        Me.SceneShaderDetailTrack.TabIndex = 66
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(25, 263)
        Me.Label21.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(100, 18)
        Me.Label21.TabIndex = 65
        Me.Label21.Text = "Shader Detail:"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(199, 263)
        Me.Label22.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(36, 18)
        Me.Label22.TabIndex = 64
        Me.Label22.Text = "Low"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(358, 263)
        Me.Label23.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(38, 18)
        Me.Label23.TabIndex = 63
        Me.Label23.Text = "High"
        '
        'ShaderDetailTrack
        '
        Me.ShaderDetailTrack.LargeChange = 1
        Me.ShaderDetailTrack.Location = New System.Drawing.Point(242, 263)
        Me.ShaderDetailTrack.Margin = New System.Windows.Forms.Padding(2)
        Me.ShaderDetailTrack.Maximum = 4
        Me.ShaderDetailTrack.Name = "ShaderDetailTrack"
        Me.ShaderDetailTrack.Size = New System.Drawing.Size(112, 45)
        Me.ShaderDetailTrack.TabIndex = 62
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(25, 213)
        Me.Label19.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(146, 18)
        Me.Label19.TabIndex = 61
        Me.Label19.Text = "Surface Effect Detail:"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(25, 163)
        Me.Label18.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(102, 18)
        Me.Label18.TabIndex = 60
        Me.Label18.Text = "Particle Detail:"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(25, 112)
        Me.Label17.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(102, 18)
        Me.Label17.TabIndex = 59
        Me.Label17.Text = "Texture Detail:"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(25, 68)
        Me.Label16.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(143, 18)
        Me.Label16.TabIndex = 58
        Me.Label16.Text = "Character Shadows:"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(25, 25)
        Me.Label15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(119, 18)
        Me.Label15.TabIndex = 57
        Me.Label15.Text = "Geometry Detail:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(199, 213)
        Me.Label13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(36, 18)
        Me.Label13.TabIndex = 56
        Me.Label13.Text = "Low"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(199, 163)
        Me.Label12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(36, 18)
        Me.Label12.TabIndex = 55
        Me.Label12.Text = "Low"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(199, 112)
        Me.Label11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(36, 18)
        Me.Label11.TabIndex = 54
        Me.Label11.Text = "Low"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(358, 213)
        Me.Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(38, 18)
        Me.Label10.TabIndex = 53
        Me.Label10.Text = "High"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(358, 163)
        Me.Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(38, 18)
        Me.Label9.TabIndex = 52
        Me.Label9.Text = "High"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(358, 112)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(38, 18)
        Me.Label8.TabIndex = 51
        Me.Label8.Text = "High"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(358, 68)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(38, 18)
        Me.Label7.TabIndex = 50
        Me.Label7.Text = "High"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(199, 68)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(36, 18)
        Me.Label6.TabIndex = 49
        Me.Label6.Text = "Low"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(358, 25)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(38, 18)
        Me.Label3.TabIndex = 48
        Me.Label3.Text = "High"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(199, 25)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(36, 18)
        Me.Label2.TabIndex = 47
        Me.Label2.Text = "Low"
        '
        'LOD_Budget
        '
        Me.LOD_Budget.LargeChange = 1
        Me.LOD_Budget.Location = New System.Drawing.Point(242, 18)
        Me.LOD_Budget.Margin = New System.Windows.Forms.Padding(2)
        Me.LOD_Budget.Maximum = 2
        Me.LOD_Budget.Name = "LOD_Budget"
        Me.LOD_Budget.Size = New System.Drawing.Size(112, 45)
        Me.LOD_Budget.TabIndex = 46
        '
        'Particle_DetailTrack
        '
        Me.Particle_DetailTrack.LargeChange = 1
        Me.Particle_DetailTrack.Location = New System.Drawing.Point(242, 163)
        Me.Particle_DetailTrack.Margin = New System.Windows.Forms.Padding(2)
        Me.Particle_DetailTrack.Maximum = 2
        Me.Particle_DetailTrack.Name = "Particle_DetailTrack"
        Me.Particle_DetailTrack.Size = New System.Drawing.Size(112, 45)
        Me.Particle_DetailTrack.TabIndex = 45
        '
        'Shadow_ModeTrack
        '
        Me.Shadow_ModeTrack.LargeChange = 1
        Me.Shadow_ModeTrack.Location = New System.Drawing.Point(242, 68)
        Me.Shadow_ModeTrack.Margin = New System.Windows.Forms.Padding(2)
        Me.Shadow_ModeTrack.Maximum = 3
        Me.Shadow_ModeTrack.Name = "Shadow_ModeTrack"
        Me.Shadow_ModeTrack.Size = New System.Drawing.Size(112, 45)
        Me.Shadow_ModeTrack.TabIndex = 44
        '
        'Texture_ResolutionTrack
        '
        Me.Texture_ResolutionTrack.LargeChange = 1
        Me.Texture_ResolutionTrack.Location = New System.Drawing.Point(242, 112)
        Me.Texture_ResolutionTrack.Margin = New System.Windows.Forms.Padding(2)
        Me.Texture_ResolutionTrack.Maximum = 2
        Me.Texture_ResolutionTrack.Name = "Texture_ResolutionTrack"
        Me.Texture_ResolutionTrack.Size = New System.Drawing.Size(112, 45)
        Me.Texture_ResolutionTrack.TabIndex = 43
        '
        'Surface_Effect_DetailTrack
        '
        Me.Surface_Effect_DetailTrack.LargeChange = 1
        Me.Surface_Effect_DetailTrack.Location = New System.Drawing.Point(242, 213)
        Me.Surface_Effect_DetailTrack.Margin = New System.Windows.Forms.Padding(2)
        Me.Surface_Effect_DetailTrack.Maximum = 2
        Me.Surface_Effect_DetailTrack.Name = "Surface_Effect_DetailTrack"
        Me.Surface_Effect_DetailTrack.Size = New System.Drawing.Size(112, 45)
        Me.Surface_Effect_DetailTrack.TabIndex = 42
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(11, 216)
        Me.Label20.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(79, 18)
        Me.Label20.TabIndex = 46
        Me.Label20.Text = "Resolution"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(11, 9)
        Me.Label14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(109, 18)
        Me.Label14.TabIndex = 45
        Me.Label14.Text = "Display Device:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(231, 108)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 18)
        Me.Label5.TabIndex = 44
        Me.Label5.Text = "Lighting Mode:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(231, 156)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(93, 18)
        Me.Label4.TabIndex = 43
        Me.Label4.Text = "Texture Filter"
        '
        'Static_ProjectorsCheck
        '
        Me.Static_ProjectorsCheck.AutoSize = True
        Me.Static_ProjectorsCheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Static_ProjectorsCheck.Location = New System.Drawing.Point(234, 62)
        Me.Static_ProjectorsCheck.Margin = New System.Windows.Forms.Padding(2)
        Me.Static_ProjectorsCheck.Name = "Static_ProjectorsCheck"
        Me.Static_ProjectorsCheck.Size = New System.Drawing.Size(182, 22)
        Me.Static_ProjectorsCheck.TabIndex = 42
        Me.Static_ProjectorsCheck.Text = "Terrain Casts Shadows"
        Me.Static_ProjectorsCheck.UseVisualStyleBackColor = True
        '
        'Shadow_ResolutionCheck
        '
        Me.Shadow_ResolutionCheck.AutoSize = True
        Me.Shadow_ResolutionCheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Shadow_ResolutionCheck.Location = New System.Drawing.Point(234, 84)
        Me.Shadow_ResolutionCheck.Margin = New System.Windows.Forms.Padding(2)
        Me.Shadow_ResolutionCheck.Name = "Shadow_ResolutionCheck"
        Me.Shadow_ResolutionCheck.Size = New System.Drawing.Size(198, 22)
        Me.Shadow_ResolutionCheck.TabIndex = 41
        Me.Shadow_ResolutionCheck.Text = "High Resolution Shadows"
        Me.Shadow_ResolutionCheck.UseVisualStyleBackColor = True
        '
        'Texture_Filter_ModeList
        '
        Me.Texture_Filter_ModeList.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Texture_Filter_ModeList.FormattingEnabled = True
        Me.Texture_Filter_ModeList.Items.AddRange(New Object() {"Biliniear", "Trilinear", "Anisotropic 2x", "Anisotropic 4x", "Anisotropic 8x", "Anisotropic 16x"})
        Me.Texture_Filter_ModeList.Location = New System.Drawing.Point(234, 176)
        Me.Texture_Filter_ModeList.Margin = New System.Windows.Forms.Padding(2)
        Me.Texture_Filter_ModeList.Name = "Texture_Filter_ModeList"
        Me.Texture_Filter_ModeList.Size = New System.Drawing.Size(197, 26)
        Me.Texture_Filter_ModeList.TabIndex = 40
        '
        'Prelit_ModeList
        '
        Me.Prelit_ModeList.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prelit_ModeList.FormattingEnabled = True
        Me.Prelit_ModeList.Items.AddRange(New Object() {"Vertex", "Multi-Pass Lightmaps", "Multi-Texture Lightmaps"})
        Me.Prelit_ModeList.Location = New System.Drawing.Point(234, 128)
        Me.Prelit_ModeList.Margin = New System.Windows.Forms.Padding(2)
        Me.Prelit_ModeList.Name = "Prelit_ModeList"
        Me.Prelit_ModeList.Size = New System.Drawing.Size(197, 26)
        Me.Prelit_ModeList.TabIndex = 39
        '
        'DeviceName
        '
        Me.DeviceName.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeviceName.FormattingEnabled = True
        Me.DeviceName.ItemHeight = 18
        Me.DeviceName.Location = New System.Drawing.Point(11, 29)
        Me.DeviceName.Margin = New System.Windows.Forms.Padding(2)
        Me.DeviceName.Name = "DeviceName"
        Me.DeviceName.Size = New System.Drawing.Size(176, 166)
        Me.DeviceName.TabIndex = 38
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(360, 216)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(71, 18)
        Me.Label1.TabIndex = 37
        Me.Label1.Text = "800 x 600"
        '
        'RenderDeviceHeightWidth
        '
        Me.RenderDeviceHeightWidth.Location = New System.Drawing.Point(94, 216)
        Me.RenderDeviceHeightWidth.Margin = New System.Windows.Forms.Padding(2)
        Me.RenderDeviceHeightWidth.Maximum = 15
        Me.RenderDeviceHeightWidth.Name = "RenderDeviceHeightWidth"
        Me.RenderDeviceHeightWidth.Size = New System.Drawing.Size(262, 45)
        Me.RenderDeviceHeightWidth.TabIndex = 36
        '
        'RenderDeviceForceVSync
        '
        Me.RenderDeviceForceVSync.AutoSize = True
        Me.RenderDeviceForceVSync.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RenderDeviceForceVSync.Location = New System.Drawing.Point(234, 40)
        Me.RenderDeviceForceVSync.Margin = New System.Windows.Forms.Padding(2)
        Me.RenderDeviceForceVSync.Name = "RenderDeviceForceVSync"
        Me.RenderDeviceForceVSync.Size = New System.Drawing.Size(126, 22)
        Me.RenderDeviceForceVSync.TabIndex = 35
        Me.RenderDeviceForceVSync.Text = "VSync Enabled"
        Me.RenderDeviceForceVSync.UseVisualStyleBackColor = True
        '
        'RenderDeviceWindowed
        '
        Me.RenderDeviceWindowed.AutoSize = True
        Me.RenderDeviceWindowed.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RenderDeviceWindowed.Location = New System.Drawing.Point(234, 18)
        Me.RenderDeviceWindowed.Margin = New System.Windows.Forms.Padding(2)
        Me.RenderDeviceWindowed.Name = "RenderDeviceWindowed"
        Me.RenderDeviceWindowed.Size = New System.Drawing.Size(139, 22)
        Me.RenderDeviceWindowed.TabIndex = 34
        Me.RenderDeviceWindowed.Text = "Windowed Mode"
        Me.RenderDeviceWindowed.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.btnOK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOK.Location = New System.Drawing.Point(13, 641)
        Me.btnOK.Margin = New System.Windows.Forms.Padding(2)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(128, 28)
        Me.btnOK.TabIndex = 50
        Me.btnOK.Text = "Ok"
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'btnApply
        '
        Me.btnApply.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.btnApply.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnApply.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnApply.Location = New System.Drawing.Point(161, 641)
        Me.btnApply.Margin = New System.Windows.Forms.Padding(2)
        Me.btnApply.Name = "btnApply"
        Me.btnApply.Size = New System.Drawing.Size(128, 28)
        Me.btnApply.TabIndex = 51
        Me.btnApply.Text = "Apply"
        Me.btnApply.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Location = New System.Drawing.Point(309, 641)
        Me.btnCancel.Margin = New System.Windows.Forms.Padding(2)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(128, 28)
        Me.btnCancel.TabIndex = 52
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'frmConfig
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(46, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(454, 681)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnApply)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Static_ProjectorsCheck)
        Me.Controls.Add(Me.Shadow_ResolutionCheck)
        Me.Controls.Add(Me.Texture_Filter_ModeList)
        Me.Controls.Add(Me.Prelit_ModeList)
        Me.Controls.Add(Me.DeviceName)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.RenderDeviceHeightWidth)
        Me.Controls.Add(Me.RenderDeviceForceVSync)
        Me.Controls.Add(Me.RenderDeviceWindowed)
        Me.Controls.Add(Me.gbAdvGfx)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmConfig"
        Me.Text = "Configure Game Options"
        Me.gbAdvGfx.ResumeLayout(False)
        Me.gbAdvGfx.PerformLayout()
        CType(Me.SceneShaderDetailTrack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShaderDetailTrack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LOD_Budget, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Particle_DetailTrack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Shadow_ModeTrack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Texture_ResolutionTrack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Surface_Effect_DetailTrack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RenderDeviceHeightWidth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents gbAdvGfx As System.Windows.Forms.GroupBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents SceneShaderDetailTrack As System.Windows.Forms.TrackBar
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents ShaderDetailTrack As System.Windows.Forms.TrackBar
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LOD_Budget As System.Windows.Forms.TrackBar
    Friend WithEvents Particle_DetailTrack As System.Windows.Forms.TrackBar
    Friend WithEvents Shadow_ModeTrack As System.Windows.Forms.TrackBar
    Friend WithEvents Texture_ResolutionTrack As System.Windows.Forms.TrackBar
    Friend WithEvents Surface_Effect_DetailTrack As System.Windows.Forms.TrackBar
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Static_ProjectorsCheck As System.Windows.Forms.CheckBox
    Friend WithEvents Shadow_ResolutionCheck As System.Windows.Forms.CheckBox
    Friend WithEvents Texture_Filter_ModeList As System.Windows.Forms.ComboBox
    Friend WithEvents Prelit_ModeList As System.Windows.Forms.ComboBox
    Friend WithEvents DeviceName As System.Windows.Forms.ListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents RenderDeviceHeightWidth As System.Windows.Forms.TrackBar
    Friend WithEvents RenderDeviceForceVSync As System.Windows.Forms.CheckBox
    Friend WithEvents RenderDeviceWindowed As System.Windows.Forms.CheckBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnApply As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
