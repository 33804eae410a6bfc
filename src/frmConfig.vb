Imports Microsoft.Win32

''' <summary>
''' Settings form. The public fields hold the values chosen in the controls, and Apply copies them
''' to the registry and to engine.cfg files.
''' </summary>
Public Class frmConfig
    'System Settings
    Public ScreenWidth As String
    ''' <summary>
    ''' ScreenWidth and ScreenHeight hold digit strings such as "1024" and "768". Only
    ''' RenderDeviceHeightWidth_ValueChanged sets them, and frmConfig_Load calls it once so both are
    ''' filled before any Apply. Apply pastes them into the Width and Height lines of engine.cfg. It
    ''' also copies them into LegacyWidth and LegacyHeight, which go to the registry, so the same
    ''' text ends up in both places.
    ''' </summary>
    Public ScreenHeight As String
    ''' <summary>
    ''' Static_LOD_Budget and Dynamic_LOD_Budget are always set to the same value by the LOD slider.
    ''' </summary>
    Public Static_LOD_Budget As Integer
    ''' <summary>
    ''' One slider drives both budgets, but each budget is read and written under its own registry
    ''' name. A value set from outside this form can therefore make the two differ. In that case the
    ''' placement order in frmConfig_Activated decides which budget sets the slider, and moving the
    ''' slider makes them equal again.
    ''' </summary>
    Public Dynamic_LOD_Budget As Integer
    ''' <summary>
    ''' Shadow_Mode, Particle_Detail, Surface_Effect_Detail, ShaderDetail and SceneShaderDetail
    ''' equal their slider positions directly.
    ''' </summary>
    Public Shadow_Mode As Integer
    ''' <summary>
    ''' Texture_Resolution is the only slider-backed field whose value is not its slider position.
    ''' The stored value runs 2, 1, 0 while the slider runs 0, 1, 2. Any code that reads this field
    ''' must allow for that reversal.
    ''' </summary>
    Public Texture_Resolution As Integer
    Public Particle_Detail As Integer
    Public Surface_Effect_Detail As Integer
    Public ShaderDetail As Integer
    Public SceneShaderDetail As Integer
    ''' <summary>
    ''' Prelit_Mode and Texture_Filter_Mode hold list indexes, not slider positions. Their ranges
    ''' are 0 to 2 and 0 to 5. The two SelectedIndexChanged handlers at the end of the class fill
    ''' them, and frmConfig_Activated selects the same index again from the stored number.
    ''' </summary>
    Public Prelit_Mode As Integer
    Public Texture_Filter_Mode As Integer
    ''' <summary>
    ''' LegacyWidth and LegacyHeight start as 0 and are replaced by the registry read in
    ''' frmConfig_Activated.
    ''' </summary>
    Public LegacyWidth As Object = 0
    ''' <summary>
    ''' These two are Object rather than Integer so they can hold whatever GetValue returns, Nothing
    ''' included, and later the String copied from ScreenHeight or ScreenWidth in Apply.
    ''' Registry.SetValue picks the value kind from the runtime type. After an Apply, the size is
    ''' therefore stored as a string value, not a number.
    ''' </summary>
    Public LegacyHeight As Object = 0
    ''' <summary>
    ''' vsync and FullscreenMode are the text forms for engine.cfg. LegacyVSync and
    ''' LegacyFullscreenMode are the 0/1 registry forms of the same choices.
    ''' </summary>
    Public vsync As String
    ''' <summary>
    ''' LegacyVSync is 1 when the vsync box is ticked and 0 when it is not. It is read from the name
    ''' RenderDeviceForceVSync in the tool's key, and Apply writes it under that name to the tool's
    ''' key and to each Render subkey.
    ''' </summary>
    Public LegacyVSync As Integer
    ''' <summary>
    ''' FullscreenMode holds "1" or "2" as text for the engine.cfg line. It is set only in Apply,
    ''' which recomputes it from the windowed box before any file is written. No stored value ever
    ''' feeds it.
    ''' </summary>
    Public FullscreenMode As String
    ''' <summary>
    ''' LegacyFullscreenMode is 1 when the windowed box is ticked and 0 otherwise. It is written
    ''' under the name RenderDeviceWindowed, so a 1 here stands for windowed in every key Apply
    ''' writes.
    ''' </summary>
    Public LegacyFullscreenMode As Integer
    ''' <summary>
    ''' Static_Projectors is 1 when the terrain shadows box is ticked and 0 otherwise.
    ''' </summary>
    Public Static_Projectors As Integer
    ''' <summary>
    ''' Apply only ever writes 256 or 512 into the two shadow resolutions, and it always writes the
    ''' same value to both. frmConfig_Activated reads them back only to test for 512.
    ''' </summary>
    Public Dynamic_Shadow_Resolution As Integer
    Public Static_Shadow_Resolution As Integer

    ''' <summary>
    ''' This runs on every activation, not only at first show, so the controls are reloaded from the
    ''' stored values each time the form regains focus. Setting a control's Value or SelectedIndex
    ''' fires its ValueChanged or SelectedIndexChanged handler, and that handler rewrites the
    ''' matching field. A control whose value does not change fires no handler.
    ''' </summary>
    Private Sub frmConfig_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Creates the key on first run so that OpenSubKey below returns a key instead of Nothing.
        My.Computer.Registry.CurrentUser.CreateSubKey("SOFTWARE\Asterisk").Close()
        Dim LegacyRegistry As RegistryKey
        ' OpenSubKey is called without the writable flag, so the key opens read-only. That is
        ' enough here, because every write in this class goes through Registry.SetValue with a
        ' full path instead of through this key object.
        LegacyRegistry = Registry.CurrentUser.OpenSubKey("SOFTWARE\Asterisk")
        ' A missing value comes back as Nothing, and converting Nothing to Integer gives 0. A
        ' setting that was never saved therefore reads as 0.
        Static_LOD_Budget = LegacyRegistry.GetValue("Static_LOD_Budget")
        ' Assigning the Object from GetValue to an Integer field converts it at run time. A DWORD
        ' value arrives as an Integer. A string of digits such as "2" is parsed to its number. A
        ' string that is not a number raises an InvalidCastException out of this handler before
        ' any control is set.
        Dynamic_LOD_Budget = LegacyRegistry.GetValue("Dynamic_LOD_Budget")
        Shadow_Mode = LegacyRegistry.GetValue("Shadow_Mode")
        Texture_Resolution = LegacyRegistry.GetValue("Texture_Resolution")
        Particle_Detail = LegacyRegistry.GetValue("Particle_Detail")
        Surface_Effect_Detail = LegacyRegistry.GetValue("Surface_Effect_Detail")
        ShaderDetail = LegacyRegistry.GetValue("ShaderDetail")
        SceneShaderDetail = LegacyRegistry.GetValue("SceneShaderDetail")
        Prelit_Mode = LegacyRegistry.GetValue("Prelit_Mode")
        Texture_Filter_Mode = LegacyRegistry.GetValue("Texture_Filter_Mode")
        ' LegacyWidth and LegacyHeight are Object, so a missing value stays Nothing. In the
        ' comparisons below, Nothing compares as 0, which matches no preset and leaves the slider
        ' where it was.
        LegacyWidth = LegacyRegistry.GetValue("RenderDeviceWidth")
        ' After an Apply these two values are strings such as "1280", because Apply stores the
        ' ScreenWidth and ScreenHeight text. The late-bound = comparisons further down convert
        ' such a string to a number before comparing. So "1280" = 1280 holds, and the resolution
        ' table still finds its entry.
        LegacyHeight = LegacyRegistry.GetValue("RenderDeviceHeight")
        ' Here LegacyVSync and LegacyFullscreenMode only decide whether two boxes get ticked.
        ' Apply recomputes both from the boxes before writing. A stored 2 or any other number is
        ' therefore never written back as it was read.
        LegacyVSync = LegacyRegistry.GetValue("RenderDeviceForceVSync")
        LegacyFullscreenMode = LegacyRegistry.GetValue("RenderDeviceWindowed")
        Static_Projectors = LegacyRegistry.GetValue("Static_Projectors")
        ' These two reads spell the names with a lower-case "shadow". Registry value names ignore
        ' case, so they find the values Apply writes as Dynamic_Shadow_Resolution and
        ' Static_Shadow_Resolution.
        Dynamic_Shadow_Resolution = LegacyRegistry.GetValue("Dynamic_shadow_Resolution")
        Static_Shadow_Resolution = LegacyRegistry.GetValue("Static_shadow_Resolution")
        ' The key is closed before any control is touched. Everything after this point works only
        ' on the fields just copied and never reads the registry again.
        LegacyRegistry.Close()

        ' Either budget matching is enough, and 500000 is tested first. With a static budget of
        ' 100000 and a dynamic budget of 500000, the slider goes to 2. LOD_Budget_ValueChanged
        ' then sets both fields to 500000. Any other value leaves the slider unchanged.
        If Static_LOD_Budget = 500000 Or Dynamic_LOD_Budget = 500000 Then
            ' Setting Value to the slider's current position raises no ValueChanged. If nothing
            ' changed between two activations, the budgets therefore keep exactly what was read,
            ' even when the two stored numbers differ from each other.
            Me.LOD_Budget.Value = 2
        ElseIf Static_LOD_Budget = 100000 Or Dynamic_LOD_Budget = 100000 Then
            Me.LOD_Budget.Value = 1
        ElseIf Static_LOD_Budget = 0 Or Dynamic_LOD_Budget = 0 Then
            ' A budget that was never saved reads as 0 and lands here, but only when the other
            ' budget is neither 500000 nor 100000. For example, a static budget of 0 and a dynamic
            ' budget of 100000 puts the slider at 1. LOD_Budget_ValueChanged then sets both
            ' budgets to 100000.
            Me.LOD_Budget.Value = 0
        End If
        ' A stored number outside a table's range matches no branch. Take a Shadow_Mode of 7: the
        ' slider stays put, no handler fires, and the field keeps 7, which Apply writes back
        ' unchanged. The same holds for every slider and list table below.
        If Shadow_Mode = 0 Then
            Me.Shadow_ModeTrack.Value = 0
        ElseIf Shadow_Mode = 1 Then
            Me.Shadow_ModeTrack.Value = 1
        ElseIf Shadow_Mode = 2 Then
            Me.Shadow_ModeTrack.Value = 2
        ElseIf Shadow_Mode = 3 Then
            Me.Shadow_ModeTrack.Value = 3
        End If
        ' Texture_Resolution runs opposite to the slider. A stored 0 puts the slider at 2 (High)
        ' and a stored 2 puts it at 0 (Low). Texture_ResolutionTrack_ValueChanged applies the same
        ' inversion in reverse.
        If Texture_Resolution = 2 Then
            Me.Texture_ResolutionTrack.Value = 0
        ElseIf Texture_Resolution = 1 Then
            ' Only the two ends swap. The middle value 1 maps to slider position 1 and back again.
            ' A round trip through Texture_ResolutionTrack_ValueChanged therefore leaves each of
            ' 0, 1 and 2 as it was.
            Me.Texture_ResolutionTrack.Value = 1
        ElseIf Texture_Resolution = 0 Then
            Me.Texture_ResolutionTrack.Value = 2
        End If
        ' Particle_Detail and Surface_Effect_Detail both use the range 0 to 2 and map one to one
        ' onto their sliders. For those positions, the stored number and the slider position are
        ' the same after either handler runs.
        If Particle_Detail = 0 Then
            Me.Particle_DetailTrack.Value = 0
        ElseIf Particle_Detail = 1 Then
            Me.Particle_DetailTrack.Value = 1
        ElseIf Particle_Detail = 2 Then
            Me.Particle_DetailTrack.Value = 2
        End If
        If Surface_Effect_Detail = 0 Then
            Me.Surface_Effect_DetailTrack.Value = 0
        ElseIf Surface_Effect_Detail = 1 Then
            Me.Surface_Effect_DetailTrack.Value = 1
        ElseIf Surface_Effect_Detail = 2 Then
            Me.Surface_Effect_DetailTrack.Value = 2
        End If
        ' ShaderDetail has five positions, 0 to 4, which is one more than SceneShaderDetail below.
        ' Each stored number selects the slider Value of the same number.
        If ShaderDetail = 0 Then
            Me.ShaderDetailTrack.Value = 0
        ElseIf ShaderDetail = 1 Then
            Me.ShaderDetailTrack.Value = 1
        ElseIf ShaderDetail = 2 Then
            Me.ShaderDetailTrack.Value = 2
        ElseIf ShaderDetail = 3 Then
            Me.ShaderDetailTrack.Value = 3
        ElseIf ShaderDetail = 4 Then
            Me.ShaderDetailTrack.Value = 4
        End If
        If SceneShaderDetail = 0 Then
            Me.SceneShaderDetailTrack.Value = 0
        ElseIf SceneShaderDetail = 1 Then
            Me.SceneShaderDetailTrack.Value = 1
        ElseIf SceneShaderDetail = 2 Then
            Me.SceneShaderDetailTrack.Value = 2
        ElseIf SceneShaderDetail = 3 Then
            Me.SceneShaderDetailTrack.Value = 3
        End If
        ' Setting SelectedIndex raises SelectedIndexChanged when the index actually changes, and
        ' that handler writes the same index back into Prelit_Mode. The list must already hold at
        ' least three items, because setting an index past the last item throws.
        If Prelit_Mode = 0 Then
            Me.Prelit_ModeList.SelectedIndex = 0
        ElseIf Prelit_Mode = 1 Then
            Me.Prelit_ModeList.SelectedIndex = 1
        ElseIf Prelit_Mode = 2 Then
            Me.Prelit_ModeList.SelectedIndex = 2
        End If
        ' The same one-to-one rule covers the six filter entries. A stored 3 selects the fourth
        ' item, and its handler stores 3 again.
        If Texture_Filter_Mode = 0 Then
            Me.Texture_Filter_ModeList.SelectedIndex = 0
        ElseIf Texture_Filter_Mode = 1 Then
            Me.Texture_Filter_ModeList.SelectedIndex = 1
        ElseIf Texture_Filter_Mode = 2 Then
            Me.Texture_Filter_ModeList.SelectedIndex = 2
        ElseIf Texture_Filter_Mode = 3 Then
            Me.Texture_Filter_ModeList.SelectedIndex = 3
        ElseIf Texture_Filter_Mode = 4 Then
            Me.Texture_Filter_ModeList.SelectedIndex = 4
        ElseIf Texture_Filter_Mode = 5 Then
            Me.Texture_Filter_ModeList.SelectedIndex = 5
        End If
        ' A shadow resolution of 512 in either value ticks the box. This block and the three after
        ' it only ever set Checked to True, so a box already ticked stays ticked when the stored
        ' value is 0.
        If Static_Shadow_Resolution = 512 Or Dynamic_Shadow_Resolution = 512 Then
            Me.Shadow_ResolutionCheck.Checked = True
        End If
        ' The vsync box is ticked only for exactly 1. A stored 0, a missing value read as 0, or
        ' any other number leaves the box in its current state.
        If LegacyVSync = 1 Then
            Me.RenderDeviceForceVSync.Checked = True
        End If
        ' A stored 1 means windowed, the same 0/1 form the Apply handler writes to
        ' RenderDeviceWindowed.
        If LegacyFullscreenMode = 1 Then
            Me.RenderDeviceWindowed.Checked = True
        End If
        ' Static_Projectors uses the same 0/1 form that Apply writes, so a stored 1 ticks the
        ' terrain shadows box.
        If Static_Projectors = 1 Then
            Me.Static_ProjectorsCheck.Checked = True
        End If
        ' Each width and height pair maps to one slider index. This table must stay in the same
        ' order as the one in RenderDeviceHeightWidth_ValueChanged, and the slider Maximum of 15
        ' must match its last entry. The first match exits, and a pair not in the table leaves the
        ' slider unchanged.
        If LegacyWidth = 800 And LegacyHeight = 600 Then
            ' Exit Sub leaves the whole handler, not only this table, so the resolution lookup has
            ' to stay the last step. Any code added after the table would run only when the stored
            ' pair matches no entry.
            Me.RenderDeviceHeightWidth.Value = 0
            Exit Sub
        End If
        If LegacyWidth = 1024 And LegacyHeight = 768 Then
            Me.RenderDeviceHeightWidth.Value = 1
            Exit Sub
        End If
        If LegacyWidth = 1152 And LegacyHeight = 864 Then
            Me.RenderDeviceHeightWidth.Value = 2
            Exit Sub
        End If
        ' 1280 x 600 is a preset here at index 3, between 1152 x 864 and 1280 x 720.
        If LegacyWidth = 1280 And LegacyHeight = 600 Then
            Me.RenderDeviceHeightWidth.Value = 3
            Exit Sub
        End If
        If LegacyWidth = 1280 And LegacyHeight = 720 Then
            Me.RenderDeviceHeightWidth.Value = 4
            Exit Sub
        End If
        If LegacyWidth = 1280 And LegacyHeight = 768 Then
            Me.RenderDeviceHeightWidth.Value = 5
            Exit Sub
        End If
        If LegacyWidth = 1280 And LegacyHeight = 800 Then
            Me.RenderDeviceHeightWidth.Value = 6
            Exit Sub
        End If
        If LegacyWidth = 1280 And LegacyHeight = 960 Then
            Me.RenderDeviceHeightWidth.Value = 7
            Exit Sub
        End If
        If LegacyWidth = 1280 And LegacyHeight = 1024 Then
            Me.RenderDeviceHeightWidth.Value = 8
            Exit Sub
        End If
        ' Several entries share a width or a height, which is why both halves of each pair are
        ' tested. For example, 1280 appears with six different heights at indexes 3 to 8. The
        ' height 768 appears with widths 1024, 1280, 1360 and 1366.
        If LegacyWidth = 1360 And LegacyHeight = 768 Then
            Me.RenderDeviceHeightWidth.Value = 9
            Exit Sub
        End If
        If LegacyWidth = 1366 And LegacyHeight = 768 Then
            Me.RenderDeviceHeightWidth.Value = 10
            Exit Sub
        End If
        If LegacyWidth = 1400 And LegacyHeight = 1050 Then
            Me.RenderDeviceHeightWidth.Value = 11
            Exit Sub
        End If
        If LegacyWidth = 1440 And LegacyHeight = 900 Then
            Me.RenderDeviceHeightWidth.Value = 12
            Exit Sub
        End If
        If LegacyWidth = 1600 And LegacyHeight = 900 Then
            Me.RenderDeviceHeightWidth.Value = 13
            Exit Sub
        End If
        If LegacyWidth = 1680 And LegacyHeight = 1050 Then
            Me.RenderDeviceHeightWidth.Value = 14
            Exit Sub
        End If
        If LegacyWidth = 1920 And LegacyHeight = 1080 Then
            Me.RenderDeviceHeightWidth.Value = 15
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Apply turns the checkbox states into the values each target expects. It writes everything to
    ''' the tool's own key first, then to every game key that exists. It shows one message box per
    ''' game it writes to.
    ''' </summary>
    Private Sub btnApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnApply.Click
        ' Apply first rebuilds every checkbox-derived field from the current box states, replacing
        ' whatever frmConfig_Activated read into them. The slider and list fields are not
        ' recomputed here. They hold whatever their change handlers last stored.
        If Me.RenderDeviceWindowed.Checked = True Then
            ' engine.cfg uses FullscreenMode "2" for windowed and "1" for fullscreen. The registry
            ' form uses 1 for windowed and 0 for fullscreen, so both are set together.
            FullscreenMode = "2"
            LegacyFullscreenMode = 1
        Else
            ' Example: with the windowed box clear, FullscreenMode becomes "1" and
            ' LegacyFullscreenMode becomes 0. Each engine.cfg then gets the line "  FullscreenMode
            ' = 1;", and each registry copy of RenderDeviceWindowed gets 0.
            FullscreenMode = "1"
            LegacyFullscreenMode = 0
        End If

        If Me.RenderDeviceForceVSync.Checked = True Then
            ' vsync holds the text written into engine.cfg's DisableVSync, so it is the opposite of
            ' the box, and LegacyVSync holds the 0/1 written to the registry.
            vsync = "FALSE"
            LegacyVSync = 1
        Else
            ' Example: with the vsync box clear, each engine.cfg gets "  DisableVSync  = TRUE;",
            ' and every registry copy of RenderDeviceForceVSync is written as 0.
            vsync = "TRUE"
            LegacyVSync = 0
        End If

        If Me.Static_ProjectorsCheck.Checked Then
            Static_Projectors = 1
        Else
            Static_Projectors = 0
        End If
        ' Both shadow resolutions always move together: 512 when ticked, 256 otherwise.
        If Me.Shadow_ResolutionCheck.Checked Then
            Dynamic_Shadow_Resolution = 512
            Static_Shadow_Resolution = 512
        Else
            ' Only 256 and 512 are ever stored from here. On the next activation, the test for 512
            ' is therefore enough to restore the box from either value.
            Dynamic_Shadow_Resolution = 256
            Static_Shadow_Resolution = 256
        End If

        'Global Settings

        LegacyHeight = ScreenHeight
        ' These copies make the Object fields that go to the registry hold the size strings, for
        ' example "1920" and "1080" at slider index 15. Every RenderDeviceWidth and
        ' RenderDeviceHeight value written by Apply is therefore a string value, while the other
        ' settings are numbers.
        LegacyWidth = ScreenWidth

        ' Registry value names are not case-sensitive, so "Prelit_mode" and "Shadow_mode" here are
        ' the same values that frmConfig_Activated reads as "Prelit_Mode" and "Shadow_Mode".
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\Asterisk", "Static_Projectors", Static_Projectors)
        ' Registry.SetValue creates the key when it is missing and picks the value kind from each
        ' argument's runtime type. The Integer fields here therefore become DWORD values. Each of
        ' these writes happens on every Apply, whether or not the setting changed since the last
        ' one.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\Asterisk", "Dynamic_Shadow_Resolution", Dynamic_Shadow_Resolution)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\Asterisk", "Static_Shadow_Resolution", Static_Shadow_Resolution)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\Asterisk", "Prelit_mode", Prelit_Mode)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\Asterisk", "Texture_Filter_Mode", Texture_Filter_Mode)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\Asterisk", "Static_LOD_Budget", Static_LOD_Budget)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\Asterisk", "Dynamic_LOD_Budget", Dynamic_LOD_Budget)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\Asterisk", "Shadow_mode", Shadow_Mode)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\Asterisk", "Texture_Resolution", Texture_Resolution)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\Asterisk", "Particle_Detail", Particle_Detail)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\Asterisk", "Surface_Effect_Detail", Surface_Effect_Detail)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\Asterisk", "ShaderDetail", ShaderDetail)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\Asterisk", "SceneShaderDetail", SceneShaderDetail)
        ' The tool's own key keeps the 0/1 forms of vsync and windowed mode under the same names
        ' the Render subkeys use further down. frmConfig_Activated reads them back from here on
        ' the next activation.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\Asterisk", "RenderDeviceForceVSync", LegacyVSync)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\Asterisk", "RenderDeviceWindowed", LegacyFullscreenMode)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\Asterisk", "RenderDeviceHeight", LegacyHeight)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\Asterisk", "RenderDeviceWidth", LegacyWidth)

        'Red Alert: A Path Beyond Release
        Dim RegistryExists As Boolean
        ' Registry.GetValue returns Nothing only when the key itself is missing. If the key exists
        ' but has no default value, it returns the supplied default "". So this tests whether the
        ' game's key is installed, not whether it holds a value.
        If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\apb-release", "", "") Is Nothing Then
            ' RegistryExists is assigned afresh before each game block, so one game's test result
            ' never carries into the next block.
            RegistryExists = False
        Else
            RegistryExists = True
        End If
        If RegistryExists Then
            ' Registry.SetValue creates the "System Settings" subkey if it is missing. Only the
            ' game's root key has to exist for this block to run.
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\apb-release\System Settings", "Static_Projectors", Static_Projectors)
            ' No resolution, vsync or windowed value is written to System Settings in this block.
            ' For this game, those settings travel only through the engine.cfg lines written
            ' below.
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\apb-release\System Settings", "Dynamic_Shadow_Resolution", Dynamic_Shadow_Resolution)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\apb-release\System Settings", "Static_Shadow_Resolution", Static_Shadow_Resolution)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\apb-release\System Settings", "Prelit_mode", Prelit_Mode)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\apb-release\System Settings", "Texture_Filter_Mode", Texture_Filter_Mode)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\apb-release\System Settings", "Static_LOD_Budget", Static_LOD_Budget)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\apb-release\System Settings", "Dynamic_LOD_Budget", Dynamic_LOD_Budget)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\apb-release\System Settings", "Shadow_mode", Shadow_Mode)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\apb-release\System Settings", "Texture_Resolution", Texture_Resolution)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\apb-release\System Settings", "Particle_Detail", Particle_Detail)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\apb-release\System Settings", "Surface_Effect_Detail", Surface_Effect_Detail)
            ' The two shader settings go to the game's root key, not to "System Settings". Each
            ' game block below follows the same split.
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\apb-release", "ShaderDetail", ShaderDetail)
            ' ShaderDetail and SceneShaderDetail are stored directly in the game's key rather than
            ' in a subkey. That is the same key whose existence the test above checked.
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\apb-release", "SceneShaderDetail", SceneShaderDetail)
            ' The engine file sits under the user's Documents folder, in a per-game folder named
            ' like the registry key.
            Dim filename As String = System.IO.Path.Combine(My.Computer.FileSystem.SpecialDirectories.MyDocuments, "W3D Hub\games\apb-release\engine.cfg")
            ' Both branches write the same seven lines. The Else branch first creates the folder,
            ' because StreamWriter does not create missing directories.
            If IO.File.Exists(filename) = True Then
                ' Seven lines, for example "  Width = 1024;" and "  FullscreenMode = 2;". The
                ' writing loop's bound of 6 depends on this array having exactly seven entries.
                Dim data As String() = New String() {"Render :", "{", "  Width = " + ScreenWidth + ";", "  Height = " + ScreenHeight + ";", "  FullscreenMode = " + FullscreenMode + ";", "  DisableVSync  = " + vsync + ";", "};"}
                ' Opening with this constructor truncates an existing file. Any content already in
                ' engine.cfg is replaced, and only the Render block below remains.
                Dim writer As IO.StreamWriter = New IO.StreamWriter(filename)

                Dim i As Integer = 0
                ' The condition is checked after the body, so i runs from 0 to 6 and writes every
                ' entry once.
                Do
                    ' WriteLine adds a line break after each entry. For example, with slider index
                    ' 1, the windowed box ticked and vsync clear, the file holds these lines in
                    ' order: "Render :", "{", "  Width = 1024;", "  Height = 768;", "
                    ' FullscreenMode = 2;", "  DisableVSync  = TRUE;" and "};".
                    writer.WriteLine(data(i))
                    i += 1
                Loop While i <= 6

                ' Close flushes the buffered lines to disk. The file is incomplete until this
                ' call.
                writer.Close()
                ' A message box appears only for games whose key exists. A missing key skips the
                ' whole block, file included, without a message. MessageBox.Show is modal, so
                ' Apply pauses at each message until it is dismissed, and the next game's writes
                ' wait until then.
                MessageBox.Show("Settings Applied to Red Alert: A Path Beyond")
            Else
                ' The trailing backslash has no effect on CreateDirectory. The call does nothing
                ' when the folder already exists.
                System.IO.Directory.CreateDirectory(System.IO.Path.Combine(My.Computer.FileSystem.SpecialDirectories.MyDocuments, "W3D Hub\games\apb-release\"))
                Dim data As String() = New String() {"Render :", "{", "  Width = " + ScreenWidth + ";", "  Height = " + ScreenHeight + ";", "  FullscreenMode = " + FullscreenMode + ";", "  DisableVSync  = " + vsync + ";", "};"}
                ' A StreamWriter opened with only a path creates the file when it is missing and
                ' writes UTF-8 text without a byte-order mark. So once CreateDirectory has made
                ' the folder, this branch needs no separate create step.
                Dim writer As IO.StreamWriter = New IO.StreamWriter(filename)

                Dim i As Integer = 0
                Do
                    writer.WriteLine(data(i))
                    i += 1
                Loop While i <= 6

                writer.Close()
                ' This message differs from the one above only in saying the file was created,
                ' which shows that no engine.cfg existed before this Apply.
                MessageBox.Show("File Created and Settings Applied to Red Alert: A Path Beyond")
            End If
        End If

        'Red Alert: A Path Beyond Testing
        If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\apb-testing", "", "") Is Nothing Then
            ' This is the same existence test as in the first game block, checked against the
            ' testing key. Every game block from here on follows the pattern of that first block.
            RegistryExists = False
        Else
            RegistryExists = True
        End If
        If RegistryExists Then
            ' Each game block repeats the same eleven System Settings writes and two root-key
            ' writes, with only the key path changed. Adding or renaming a setting therefore means
            ' editing every block, the tool's own key block above, and the reads in
            ' frmConfig_Activated.
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\apb-testing\System Settings", "Static_Projectors", Static_Projectors)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\apb-testing\System Settings", "Dynamic_Shadow_Resolution", Dynamic_Shadow_Resolution)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\apb-testing\System Settings", "Static_Shadow_Resolution", Static_Shadow_Resolution)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\apb-testing\System Settings", "Prelit_mode", Prelit_Mode)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\apb-testing\System Settings", "Texture_Filter_Mode", Texture_Filter_Mode)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\apb-testing\System Settings", "Static_LOD_Budget", Static_LOD_Budget)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\apb-testing\System Settings", "Dynamic_LOD_Budget", Dynamic_LOD_Budget)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\apb-testing\System Settings", "Shadow_mode", Shadow_Mode)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\apb-testing\System Settings", "Texture_Resolution", Texture_Resolution)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\apb-testing\System Settings", "Particle_Detail", Particle_Detail)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\apb-testing\System Settings", "Surface_Effect_Detail", Surface_Effect_Detail)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\apb-testing", "ShaderDetail", ShaderDetail)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\apb-testing", "SceneShaderDetail", SceneShaderDetail)


            ' The engine.cfg folder name matches the last part of the game's registry key. Each
            ' block therefore writes its own file and never touches another game's.
            Dim filename As String = System.IO.Path.Combine(My.Computer.FileSystem.SpecialDirectories.MyDocuments, "W3D Hub\games\apb-testing\engine.cfg")
            If IO.File.Exists(filename) = True Then
                Dim data As String() = New String() {"Render :", "{", "  Width = " + ScreenWidth + ";", "  Height = " + ScreenHeight + ";", "  FullscreenMode = " + FullscreenMode + ";", "  DisableVSync  = " + vsync + ";", "};"}
                ' As in the first block, opening the existing file this way empties it first. The
                ' new seven lines are complete on disk only after Close below.
                Dim writer As IO.StreamWriter = New IO.StreamWriter(filename)

                Dim i As Integer = 0
                Do
                    writer.WriteLine(data(i))
                    i += 1
                Loop While i <= 6

                writer.Close()
                MessageBox.Show("Settings Applied to Red Alert: A Path Beyond TEST BUILD")
            Else
                System.IO.Directory.CreateDirectory(System.IO.Path.Combine(My.Computer.FileSystem.SpecialDirectories.MyDocuments, "W3D Hub\games\apb-testing\"))
                Dim data As String() = New String() {"Render :", "{", "  Width = " + ScreenWidth + ";", "  Height = " + ScreenHeight + ";", "  FullscreenMode = " + FullscreenMode + ";", "  DisableVSync  = " + vsync + ";", "};"}
                Dim writer As IO.StreamWriter = New IO.StreamWriter(filename)

                Dim i As Integer = 0
                Do
                    writer.WriteLine(data(i))
                    i += 1
                Loop While i <= 6

                writer.Close()
                MessageBox.Show("File Created and Settings Applied to Red Alert: A Path Beyond TEST BUILD")
            End If
        End If

        'Tiberian Sun Reborn Release
        If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\tsr-release", "", "") Is Nothing Then
            RegistryExists = False
        Else
            RegistryExists = True
        End If
        If RegistryExists Then
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\tsr-release\System Settings", "Static_Projectors", Static_Projectors)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\tsr-release\System Settings", "Dynamic_Shadow_Resolution", Dynamic_Shadow_Resolution)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\tsr-release\System Settings", "Static_Shadow_Resolution", Static_Shadow_Resolution)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\tsr-release\System Settings", "Prelit_mode", Prelit_Mode)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\tsr-release\System Settings", "Texture_Filter_Mode", Texture_Filter_Mode)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\tsr-release\System Settings", "Static_LOD_Budget", Static_LOD_Budget)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\tsr-release\System Settings", "Dynamic_LOD_Budget", Dynamic_LOD_Budget)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\tsr-release\System Settings", "Shadow_mode", Shadow_Mode)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\tsr-release\System Settings", "Texture_Resolution", Texture_Resolution)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\tsr-release\System Settings", "Particle_Detail", Particle_Detail)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\tsr-release\System Settings", "Surface_Effect_Detail", Surface_Effect_Detail)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\tsr-release", "ShaderDetail", ShaderDetail)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\tsr-release", "SceneShaderDetail", SceneShaderDetail)

            ' The file path and both branches below match the blocks above except for the key name
            ' and the message texts.
            Dim filename As String = System.IO.Path.Combine(My.Computer.FileSystem.SpecialDirectories.MyDocuments, "W3D Hub\games\tsr-release\engine.cfg")
            If IO.File.Exists(filename) = True Then
                Dim data As String() = New String() {"Render :", "{", "  Width = " + ScreenWidth + ";", "  Height = " + ScreenHeight + ";", "  FullscreenMode = " + FullscreenMode + ";", "  DisableVSync  = " + vsync + ";", "};"}
                Dim writer As IO.StreamWriter = New IO.StreamWriter(filename)

                Dim i As Integer = 0
                Do
                    writer.WriteLine(data(i))
                    i += 1
                Loop While i <= 6

                writer.Close()
                MessageBox.Show("Settings Applied to Tiberian Sun: Reborn")
            Else
                System.IO.Directory.CreateDirectory(System.IO.Path.Combine(My.Computer.FileSystem.SpecialDirectories.MyDocuments, "W3D Hub\games\tsr-release\"))
                Dim data As String() = New String() {"Render :", "{", "  Width = " + ScreenWidth + ";", "  Height = " + ScreenHeight + ";", "  FullscreenMode = " + FullscreenMode + ";", "  DisableVSync  = " + vsync + ";", "};"}
                Dim writer As IO.StreamWriter = New IO.StreamWriter(filename)

                Dim i As Integer = 0
                Do
                    writer.WriteLine(data(i))
                    i += 1
                Loop While i <= 6

                writer.Close()
                MessageBox.Show("File Created and Settings Applied to to Tiberian Sun: Reborn")
            End If
        End If

        'Tiberian Sun Reborn Testing
        If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\tsr-testing", "", "") Is Nothing Then
            RegistryExists = False
        Else
            RegistryExists = True
        End If
        If RegistryExists Then
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\tsr-testing\System Settings", "Static_Projectors", Static_Projectors)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\tsr-testing\System Settings", "Dynamic_Shadow_Resolution", Dynamic_Shadow_Resolution)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\tsr-testing\System Settings", "Static_Shadow_Resolution", Static_Shadow_Resolution)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\tsr-testing\System Settings", "Prelit_mode", Prelit_Mode)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\tsr-testing\System Settings", "Texture_Filter_Mode", Texture_Filter_Mode)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\tsr-testing\System Settings", "Static_LOD_Budget", Static_LOD_Budget)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\tsr-testing\System Settings", "Dynamic_LOD_Budget", Dynamic_LOD_Budget)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\tsr-testing\System Settings", "Shadow_mode", Shadow_Mode)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\tsr-testing\System Settings", "Texture_Resolution", Texture_Resolution)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\tsr-testing\System Settings", "Particle_Detail", Particle_Detail)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\tsr-testing\System Settings", "Surface_Effect_Detail", Surface_Effect_Detail)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\tsr-testing", "ShaderDetail", ShaderDetail)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\tsr-testing", "SceneShaderDetail", SceneShaderDetail)

            Dim filename As String = System.IO.Path.Combine(My.Computer.FileSystem.SpecialDirectories.MyDocuments, "W3D Hub\games\tsr-testing\engine.cfg")
            If IO.File.Exists(filename) = True Then
                Dim data As String() = New String() {"Render :", "{", "  Width = " + ScreenWidth + ";", "  Height = " + ScreenHeight + ";", "  FullscreenMode = " + FullscreenMode + ";", "  DisableVSync  = " + vsync + ";", "};"}
                Dim writer As IO.StreamWriter = New IO.StreamWriter(filename)

                Dim i As Integer = 0
                Do
                    writer.WriteLine(data(i))
                    i += 1
                Loop While i <= 6

                writer.Close()
                MessageBox.Show("Settings Applied to Tiberian Sun: Reborn TESTBUILD")
            Else
                System.IO.Directory.CreateDirectory(System.IO.Path.Combine(My.Computer.FileSystem.SpecialDirectories.MyDocuments, "W3D Hub\games\tsr-testing\"))
                Dim data As String() = New String() {"Render :", "{", "  Width = " + ScreenWidth + ";", "  Height = " + ScreenHeight + ";", "  FullscreenMode = " + FullscreenMode + ";", "  DisableVSync  = " + vsync + ";", "};"}
                Dim writer As IO.StreamWriter = New IO.StreamWriter(filename)

                Dim i As Integer = 0
                Do
                    writer.WriteLine(data(i))
                    i += 1
                Loop While i <= 6

                writer.Close()
                MessageBox.Show("File Created and Settings Applied to Tiberian Sun: Reborn TESTBUILD")
            End If
        End If

        'Apocalypse Rising Testing
        If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\ar-testing", "", "") Is Nothing Then
            RegistryExists = False
        Else
            RegistryExists = True
        End If
        If RegistryExists Then
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\ar-testing\System Settings", "Static_Projectors", Static_Projectors)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\ar-testing\System Settings", "Dynamic_Shadow_Resolution", Dynamic_Shadow_Resolution)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\ar-testing\System Settings", "Static_Shadow_Resolution", Static_Shadow_Resolution)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\ar-testing\System Settings", "Prelit_mode", Prelit_Mode)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\ar-testing\System Settings", "Texture_Filter_Mode", Texture_Filter_Mode)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\ar-testing\System Settings", "Static_LOD_Budget", Static_LOD_Budget)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\ar-testing\System Settings", "Dynamic_LOD_Budget", Dynamic_LOD_Budget)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\ar-testing\System Settings", "Shadow_mode", Shadow_Mode)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\ar-testing\System Settings", "Texture_Resolution", Texture_Resolution)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\ar-testing\System Settings", "Particle_Detail", Particle_Detail)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\ar-testing\System Settings", "Surface_Effect_Detail", Surface_Effect_Detail)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\ar-testing", "ShaderDetail", ShaderDetail)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\ar-testing", "SceneShaderDetail", SceneShaderDetail)
            ' Here the file path follows the registry writes directly. The behaviour is the same
            ' as in the blocks above, including emptying an existing engine.cfg before writing.
            Dim filename As String = System.IO.Path.Combine(My.Computer.FileSystem.SpecialDirectories.MyDocuments, "W3D Hub\games\ar-testing\engine.cfg")
            If IO.File.Exists(filename) = True Then
                Dim data As String() = New String() {"Render :", "{", "  Width = " + ScreenWidth + ";", "  Height = " + ScreenHeight + ";", "  FullscreenMode = " + FullscreenMode + ";", "  DisableVSync  = " + vsync + ";", "};"}
                Dim writer As IO.StreamWriter = New IO.StreamWriter(filename)

                Dim i As Integer = 0
                Do
                    writer.WriteLine(data(i))
                    i += 1
                Loop While i <= 6

                writer.Close()
                MessageBox.Show("Settings Applied to Apocalypse Rising TESTBUILD")
            Else
                System.IO.Directory.CreateDirectory(System.IO.Path.Combine(My.Computer.FileSystem.SpecialDirectories.MyDocuments, "W3D Hub\games\ar-testing\"))
                Dim data As String() = New String() {"Render :", "{", "  Width = " + ScreenWidth + ";", "  Height = " + ScreenHeight + ";", "  FullscreenMode = " + FullscreenMode + ";", "  DisableVSync  = " + vsync + ";", "};"}
                Dim writer As IO.StreamWriter = New IO.StreamWriter(filename)

                Dim i As Integer = 0
                Do
                    writer.WriteLine(data(i))
                    i += 1
                Loop While i <= 6

                writer.Close()
                MessageBox.Show("File Created and Settings Applied to to Apocalypse Rising TESTBUILD")
            End If
        End If

        'Battle For Dune: War Of Assasins Testing
        If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\woa-testing", "", "") Is Nothing Then
            RegistryExists = False
        Else
            RegistryExists = True
        End If
        If RegistryExists Then
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\woa-testing\System Settings", "Static_Projectors", Static_Projectors)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\woa-testing\System Settings", "Dynamic_Shadow_Resolution", Dynamic_Shadow_Resolution)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\woa-testing\System Settings", "Static_Shadow_Resolution", Static_Shadow_Resolution)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\woa-testing\System Settings", "Prelit_mode", Prelit_Mode)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\woa-testing\System Settings", "Texture_Filter_Mode", Texture_Filter_Mode)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\woa-testing\System Settings", "Static_LOD_Budget", Static_LOD_Budget)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\woa-testing\System Settings", "Dynamic_LOD_Budget", Dynamic_LOD_Budget)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\woa-testing\System Settings", "Shadow_mode", Shadow_Mode)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\woa-testing\System Settings", "Texture_Resolution", Texture_Resolution)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\woa-testing\System Settings", "Particle_Detail", Particle_Detail)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\woa-testing\System Settings", "Surface_Effect_Detail", Surface_Effect_Detail)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\woa-testing", "ShaderDetail", ShaderDetail)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\woa-testing", "SceneShaderDetail", SceneShaderDetail)
            Dim filename As String = System.IO.Path.Combine(My.Computer.FileSystem.SpecialDirectories.MyDocuments, "W3D Hub\games\woa-testing\engine.cfg")
            If IO.File.Exists(filename) = True Then
                Dim data As String() = New String() {"Render :", "{", "  Width = " + ScreenWidth + ";", "  Height = " + ScreenHeight + ";", "  FullscreenMode = " + FullscreenMode + ";", "  DisableVSync  = " + vsync + ";", "};"}
                Dim writer As IO.StreamWriter = New IO.StreamWriter(filename)

                Dim i As Integer = 0
                Do
                    writer.WriteLine(data(i))
                    i += 1
                Loop While i <= 6

                writer.Close()
                MessageBox.Show("Settings Applied to Battle For Dune: War Of Assasins TESTBUILD")
            Else
                System.IO.Directory.CreateDirectory(System.IO.Path.Combine(My.Computer.FileSystem.SpecialDirectories.MyDocuments, "W3D Hub\games\woa-testing\"))
                Dim data As String() = New String() {"Render :", "{", "  Width = " + ScreenWidth + ";", "  Height = " + ScreenHeight + ";", "  FullscreenMode = " + FullscreenMode + ";", "  DisableVSync  = " + vsync + ";", "};"}
                Dim writer As IO.StreamWriter = New IO.StreamWriter(filename)

                Dim i As Integer = 0
                Do
                    writer.WriteLine(data(i))
                    i += 1
                Loop While i <= 6

                writer.Close()
                MessageBox.Show("File Created and Settings Applied to Battle For Dune: War Of Assasins TESTBUILD")
            End If
        End If

        'Battle For Dune: War Of Assasins Development
        If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\woa-dev", "", "") Is Nothing Then
            RegistryExists = False
        Else
            RegistryExists = True
        End If
        If RegistryExists Then
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\woa-dev\System Settings", "Static_Projectors", Static_Projectors)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\woa-dev\System Settings", "Dynamic_Shadow_Resolution", Dynamic_Shadow_Resolution)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\woa-dev\System Settings", "Static_Shadow_Resolution", Static_Shadow_Resolution)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\woa-dev\System Settings", "Prelit_mode", Prelit_Mode)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\woa-dev\System Settings", "Texture_Filter_Mode", Texture_Filter_Mode)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\woa-dev\System Settings", "Static_LOD_Budget", Static_LOD_Budget)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\woa-dev\System Settings", "Dynamic_LOD_Budget", Dynamic_LOD_Budget)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\woa-dev\System Settings", "Shadow_mode", Shadow_Mode)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\woa-dev\System Settings", "Texture_Resolution", Texture_Resolution)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\woa-dev\System Settings", "Particle_Detail", Particle_Detail)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\woa-dev\System Settings", "Surface_Effect_Detail", Surface_Effect_Detail)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\woa-dev", "ShaderDetail", ShaderDetail)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\woa-dev", "SceneShaderDetail", SceneShaderDetail)

            Dim filename As String = System.IO.Path.Combine(My.Computer.FileSystem.SpecialDirectories.MyDocuments, "W3D Hub\games\woa-dev\engine.cfg")
            If IO.File.Exists(filename) = True Then
                Dim data As String() = New String() {"Render :", "{", "  Width = " + ScreenWidth + ";", "  Height = " + ScreenHeight + ";", "  FullscreenMode = " + FullscreenMode + ";", "  DisableVSync  = " + vsync + ";", "};"}
                Dim writer As IO.StreamWriter = New IO.StreamWriter(filename)

                Dim i As Integer = 0
                Do
                    writer.WriteLine(data(i))
                    i += 1
                Loop While i <= 6

                writer.Close()
                MessageBox.Show("Settings Applied to Battle For Dune: War Of Assasins DEVBUILD")
            Else
                System.IO.Directory.CreateDirectory(System.IO.Path.Combine(My.Computer.FileSystem.SpecialDirectories.MyDocuments, "W3D Hub\games\woa-dev\"))
                Dim data As String() = New String() {"Render :", "{", "  Width = " + ScreenWidth + ";", "  Height = " + ScreenHeight + ";", "  FullscreenMode = " + FullscreenMode + ";", "  DisableVSync  = " + vsync + ";", "};"}
                Dim writer As IO.StreamWriter = New IO.StreamWriter(filename)

                Dim i As Integer = 0
                Do
                    writer.WriteLine(data(i))
                    i += 1
                Loop While i <= 6

                writer.Close()
                MessageBox.Show("File Created and Settings Applied to Battle For Dune: War Of Assasins DEVBUILD")
            End If
        End If

        'Expansive Civilian Warfare Testing
        If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\ecw-testing", "", "") Is Nothing Then
            RegistryExists = False
        Else
            RegistryExists = True
        End If
        If RegistryExists Then
            ' The two blocks whose key ends in ecw-testing and ecw-dev write the same System
            ' Settings and root values as the others. They then write the display settings to a
            ' Render subkey and create no engine.cfg at all.
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\ecw-testing\System Settings", "Static_Projectors", Static_Projectors)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\ecw-testing\System Settings", "Dynamic_Shadow_Resolution", Dynamic_Shadow_Resolution)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\ecw-testing\System Settings", "Static_Shadow_Resolution", Static_Shadow_Resolution)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\ecw-testing\System Settings", "Prelit_mode", Prelit_Mode)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\ecw-testing\System Settings", "Texture_Filter_Mode", Texture_Filter_Mode)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\ecw-testing\System Settings", "Static_LOD_Budget", Static_LOD_Budget)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\ecw-testing\System Settings", "Dynamic_LOD_Budget", Dynamic_LOD_Budget)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\ecw-testing\System Settings", "Shadow_mode", Shadow_Mode)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\ecw-testing\System Settings", "Texture_Resolution", Texture_Resolution)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\ecw-testing\System Settings", "Particle_Detail", Particle_Detail)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\ecw-testing\System Settings", "Surface_Effect_Detail", Surface_Effect_Detail)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\ecw-testing", "ShaderDetail", ShaderDetail)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\ecw-testing", "SceneShaderDetail", SceneShaderDetail)
            ' This game and the two blocks after it get resolution, vsync and windowed mode
            ' through the "Render" registry subkey instead of an engine.cfg file. The values
            ' written are the same ones stored in the tool's own key.
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\ecw-testing\Render", "RenderDeviceForceVSync", LegacyVSync)
            ' This value comes from LegacyFullscreenMode, so a ticked windowed box stores 1 under
            ' RenderDeviceWindowed here, the same value the tool's own key received.
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\ecw-testing\Render", "RenderDeviceWindowed", LegacyFullscreenMode)
            ' These two carry the strings copied from ScreenHeight and ScreenWidth at the start of
            ' Apply. The Render subkey therefore stores the size as text, for example "768" and
            ' "1024" at slider index 1.
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\ecw-testing\Render", "RenderDeviceHeight", LegacyHeight)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\ecw-testing\Render", "RenderDeviceWidth", LegacyWidth)
            ' These blocks have no "File Created" message, because they write only registry values
            ' and no file.
            MessageBox.Show("Settings Applied to Expansive Civilian Warfare")
        End If

        'Expansive Civilian Warfare Development
        If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\ecw-dev", "", "") Is Nothing Then
            RegistryExists = False
        Else
            RegistryExists = True
        End If
        If RegistryExists Then
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\ecw-dev\System Settings", "Static_Projectors", Static_Projectors)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\ecw-dev\System Settings", "Dynamic_Shadow_Resolution", Dynamic_Shadow_Resolution)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\ecw-dev\System Settings", "Static_Shadow_Resolution", Static_Shadow_Resolution)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\ecw-dev\System Settings", "Prelit_mode", Prelit_Mode)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\ecw-dev\System Settings", "Texture_Filter_Mode", Texture_Filter_Mode)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\ecw-dev\System Settings", "Static_LOD_Budget", Static_LOD_Budget)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\ecw-dev\System Settings", "Dynamic_LOD_Budget", Dynamic_LOD_Budget)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\ecw-dev\System Settings", "Shadow_mode", Shadow_Mode)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\ecw-dev\System Settings", "Texture_Resolution", Texture_Resolution)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\ecw-dev\System Settings", "Particle_Detail", Particle_Detail)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\ecw-dev\System Settings", "Surface_Effect_Detail", Surface_Effect_Detail)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\ecw-dev", "ShaderDetail", ShaderDetail)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\ecw-dev", "SceneShaderDetail", SceneShaderDetail)
            ' These are the same Render subkey writes as in the testing block above, made to the
            ' development key.
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\ecw-dev\Render", "RenderDeviceForceVSync", LegacyVSync)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\ecw-dev\Render", "RenderDeviceWindowed", LegacyFullscreenMode)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\ecw-dev\Render", "RenderDeviceHeight", LegacyHeight)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\W3D Hub\games\ecw-dev\Render", "RenderDeviceWidth", LegacyWidth)
            MessageBox.Show("Settings Applied to Expansive Civilian Warfare DEVBUILD")
        End If

        'Renegade
        If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\SOFTWARE\Westwood\Renegade", "", "") Is Nothing Then
            ' The last block tests a key outside the games folder used above. It still fills that
            ' key with the same System Settings, root and Render values as the two blocks before
            ' it.
            RegistryExists = False
        Else
            RegistryExists = True
        End If
        If RegistryExists Then
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\Westwood\Renegade\System Settings", "Static_Projectors", Static_Projectors)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\Westwood\Renegade\System Settings", "Dynamic_Shadow_Resolution", Dynamic_Shadow_Resolution)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\Westwood\Renegade\System Settings", "Static_Shadow_Resolution", Static_Shadow_Resolution)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\Westwood\Renegade\System Settings", "Prelit_mode", Prelit_Mode)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\Westwood\Renegade\System Settings", "Texture_Filter_Mode", Texture_Filter_Mode)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\Westwood\Renegade\System Settings", "Static_LOD_Budget", Static_LOD_Budget)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\Westwood\Renegade\System Settings", "Dynamic_LOD_Budget", Dynamic_LOD_Budget)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\Westwood\Renegade\System Settings", "Shadow_mode", Shadow_Mode)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\Westwood\Renegade\System Settings", "Texture_Resolution", Texture_Resolution)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\Westwood\Renegade\System Settings", "Particle_Detail", Particle_Detail)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\Westwood\Renegade\System Settings", "Surface_Effect_Detail", Surface_Effect_Detail)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\Westwood\Renegade", "ShaderDetail", ShaderDetail)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\Westwood\Renegade", "SceneShaderDetail", SceneShaderDetail)
            ' As with the two blocks above, display settings go to the "Render" subkey and no
            ' engine.cfg is written.
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\Westwood\Renegade\Render", "RenderDeviceForceVSync", LegacyVSync)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\Westwood\Renegade\Render", "RenderDeviceWindowed", LegacyFullscreenMode)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\Westwood\Renegade\Render", "RenderDeviceHeight", LegacyHeight)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\Westwood\Renegade\Render", "RenderDeviceWidth", LegacyWidth)
            ' This is the last write. Apply then returns, and the fields keep their values until
            ' the next activation reloads them from the tool's key.
            MessageBox.Show("Settings Applied to Renegade")
        End If
    End Sub

    ''' <summary>
    ''' OK applies the values as Apply does, then closes; Cancel closes without applying.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click, btnCancel.Click
        ' One handler serves both buttons and tells them apart by comparing sender with btnOK.
        ' Apply runs to completion, message boxes included, before Close is reached.
        If sender Is btnOK Then btnApply_Click(sender, e)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Maps the slider index to the width and height strings used by Apply, and shows them in
    ''' Label1. The order must match the table in frmConfig_Activated. For example, index 9 gives
    ''' "1360" and "768".
    ''' </summary>
    Private Sub RenderDeviceHeightWidth_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RenderDeviceHeightWidth.ValueChanged
        ' Each branch sets the label and both size strings together and then exits, so at most one
        ' branch runs. A Value outside 0 to 15 leaves the label and the strings as they were.
        If Me.RenderDeviceHeightWidth.Value = 0 Then
            Me.Label1.Text = "800 X 600"
            ScreenWidth = "800"
            ScreenHeight = "600"
            Exit Sub
        End If
        If Me.RenderDeviceHeightWidth.Value = 1 Then
            Me.Label1.Text = "1024 X 768"
            ScreenWidth = "1024"
            ScreenHeight = "768"
            Exit Sub
        End If
        If Me.RenderDeviceHeightWidth.Value = 2 Then
            Me.Label1.Text = "1152 X 864"
            ScreenWidth = "1152"
            ScreenHeight = "864"
            Exit Sub
        End If
        ' Index 3 is 1280 x 600, the same pair frmConfig_Activated checks just before 1280 x 720.
        ' This keeps the two tables aligned index for index.
        If Me.RenderDeviceHeightWidth.Value = 3 Then
            Me.Label1.Text = "1280 X 600"
            ScreenWidth = "1280"
            ScreenHeight = "600"
            Exit Sub
        End If
        If Me.RenderDeviceHeightWidth.Value = 4 Then
            Me.Label1.Text = "1280 X 720"
            ScreenWidth = "1280"
            ScreenHeight = "720"
            Exit Sub
        End If
        If Me.RenderDeviceHeightWidth.Value = 5 Then
            Me.Label1.Text = "1280 X 768"
            ScreenWidth = "1280"
            ScreenHeight = "768"
            Exit Sub
        End If
        If Me.RenderDeviceHeightWidth.Value = 6 Then
            Me.Label1.Text = "1280 X 800"
            ScreenWidth = "1280"
            ScreenHeight = "800"
            Exit Sub
        End If
        If Me.RenderDeviceHeightWidth.Value = 7 Then
            Me.Label1.Text = "1280 X 960"
            ScreenWidth = "1280"
            ScreenHeight = "960"
            Exit Sub
        End If
        If Me.RenderDeviceHeightWidth.Value = 8 Then
            Me.Label1.Text = "1280 X 1024"
            ScreenWidth = "1280"
            ScreenHeight = "1024"
            Exit Sub
        End If
        If Me.RenderDeviceHeightWidth.Value = 9 Then
            Me.Label1.Text = "1360 X 768"
            ScreenWidth = "1360"
            ScreenHeight = "768"
            Exit Sub
        End If
        If Me.RenderDeviceHeightWidth.Value = 10 Then
            Me.Label1.Text = "1366 X 768"
            ScreenWidth = "1366"
            ScreenHeight = "768"
            Exit Sub
        End If
        If Me.RenderDeviceHeightWidth.Value = 11 Then
            Me.Label1.Text = "1400 X 1050"
            ScreenWidth = "1400"
            ScreenHeight = "1050"
            Exit Sub
        End If
        If Me.RenderDeviceHeightWidth.Value = 12 Then
            Me.Label1.Text = "1440 X 900"
            ScreenWidth = "1440"
            ScreenHeight = "900"
            Exit Sub
        End If
        If Me.RenderDeviceHeightWidth.Value = 13 Then
            Me.Label1.Text = "1600 X 900"
            ScreenWidth = "1600"
            ScreenHeight = "900"
            Exit Sub
        End If
        If Me.RenderDeviceHeightWidth.Value = 14 Then
            Me.Label1.Text = "1680 X 1050"
            ScreenWidth = "1680"
            ScreenHeight = "1050"
            Exit Sub
        End If
        If Me.RenderDeviceHeightWidth.Value = 15 Then
            Me.Label1.Text = "1920 X 1080"
            ScreenWidth = "1920"
            ScreenHeight = "1080"
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' The single slider sets both budgets to the same value: 0, 100000 or 500000.
    ''' frmConfig_Activated relies on these three values to place the slider again.
    ''' </summary>
    Private Sub LOD_Budget_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LOD_Budget.ValueChanged
        ' Index 0 stores 0 in both budgets, the same number a missing registry value reads as. To
        ' frmConfig_Activated, a first run and the lowest setting look alike.
        If Me.LOD_Budget.Value = 0 Then
            Static_LOD_Budget = 0
            Dynamic_LOD_Budget = 0
            Exit Sub
        End If
        If Me.LOD_Budget.Value = 1 Then
            Static_LOD_Budget = 100000
            Dynamic_LOD_Budget = 100000
            Exit Sub
        End If
        ' Index 2 stores 500000 in both budgets. Because frmConfig_Activated tests 500000 before
        ' the other values, a saved top setting always returns the slider to 2.
        If Me.LOD_Budget.Value = 2 Then
            Static_LOD_Budget = 500000
            Dynamic_LOD_Budget = 500000
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' The slider position is stored as is, from 0 to 3.
    ''' </summary>
    Private Sub Shadow_Mode_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Shadow_ModeTrack.ValueChanged
        ' Each branch copies the position unchanged. A Value outside 0 to 3 matches nothing and
        ' leaves Shadow_Mode as it was. Only this handler brings the field into the 0 to 3 range;
        ' a stored number outside it stays until the slider is moved.
        If Me.Shadow_ModeTrack.Value = 0 Then
            Shadow_Mode = 0
            Exit Sub
        End If
        If Me.Shadow_ModeTrack.Value = 1 Then
            Shadow_Mode = 1
            Exit Sub
        End If
        If Me.Shadow_ModeTrack.Value = 2 Then
            Shadow_Mode = 2
            Exit Sub
        End If
        If Me.Shadow_ModeTrack.Value = 3 Then
            Shadow_Mode = 3
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' The inversion here mirrors frmConfig_Activated: slider 0 (Low) stores 2 and slider 2 (High)
    ''' stores 0.
    ''' </summary>
    Private Sub Texture_ResolutionTrack_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Texture_ResolutionTrack.ValueChanged
        ' Round-trip example: moving the slider to 0 stores 2, and Apply writes 2. On the next
        ' activation, the stored 2 sends the slider back to 0, so the position survives a save and
        ' reload.
        If Me.Texture_ResolutionTrack.Value = 0 Then
            Texture_Resolution = 2
            Exit Sub
        End If
        If Me.Texture_ResolutionTrack.Value = 1 Then
            Texture_Resolution = 1
            Exit Sub
        End If
        If Me.Texture_ResolutionTrack.Value = 2 Then
            Texture_Resolution = 0
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Copies the slider position, 0 to 2, straight into Particle_Detail. frmConfig_Activated maps
    ''' the stored number back to the same position, so neither direction needs a conversion table.
    ''' </summary>
    Private Sub Particle_DetailTrack_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Particle_DetailTrack.ValueChanged
        If Me.Particle_DetailTrack.Value = 0 Then
            Particle_Detail = 0
            Exit Sub
        End If
        If Me.Particle_DetailTrack.Value = 1 Then
            Particle_Detail = 1
            Exit Sub
        End If
        If Me.Particle_DetailTrack.Value = 2 Then
            Particle_Detail = 2
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Uses the same one-to-one copy as Particle_Detail, for positions 0 to 2. A position outside
    ''' that range leaves Surface_Effect_Detail unchanged.
    ''' </summary>
    Private Sub Surface_Effect_DetailTrack_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Surface_Effect_DetailTrack.ValueChanged
        If Me.Surface_Effect_DetailTrack.Value = 0 Then
            Surface_Effect_Detail = 0
            Exit Sub
        End If
        If Me.Surface_Effect_DetailTrack.Value = 1 Then
            Surface_Effect_Detail = 1
            Exit Sub
        End If
        If Me.Surface_Effect_DetailTrack.Value = 2 Then
            Surface_Effect_Detail = 2
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' The slider position is stored as is, from 0 to 4, matching the slider Maximum.
    ''' </summary>
    Private Sub ShaderDetailTrack_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShaderDetailTrack.ValueChanged
        ' Apply writes this value to the tool's key and to each game's root key, not to its System
        ' Settings subkey.
        If Me.ShaderDetailTrack.Value = 0 Then
            ShaderDetail = 0
            Exit Sub
        End If
        If Me.ShaderDetailTrack.Value = 1 Then
            ShaderDetail = 1
            Exit Sub
        End If
        If Me.ShaderDetailTrack.Value = 2 Then
            ShaderDetail = 2
            Exit Sub
        End If
        If Me.ShaderDetailTrack.Value = 3 Then
            ShaderDetail = 3
            Exit Sub
        End If
        If Me.ShaderDetailTrack.Value = 4 Then
            ShaderDetail = 4
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Settings are loaded in frmConfig_Activated, not here.
    ''' </summary>
    Private Sub frmConfig_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The slider's start position raises no ValueChanged, so its width and height are taken here;
        ' otherwise Apply would write empty values when the slider was never moved.
        RenderDeviceHeightWidth_ValueChanged(sender, e)
    End Sub

    ''' <summary>
    ''' The slider position is stored as is, from 0 to 3, matching the slider Maximum.
    ''' </summary>
    Private Sub SceneShaderDetailTrack_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SceneShaderDetailTrack.ValueChanged
        ' Like ShaderDetail, this value goes to each game's root key in Apply rather than to
        ' System Settings.
        If Me.SceneShaderDetailTrack.Value = 0 Then
            SceneShaderDetail = 0
            Exit Sub
        End If
        If Me.SceneShaderDetailTrack.Value = 1 Then
            SceneShaderDetail = 1
            Exit Sub
        End If
        If Me.SceneShaderDetailTrack.Value = 2 Then
            SceneShaderDetail = 2
            Exit Sub
        End If
        If Me.SceneShaderDetailTrack.Value = 3 Then
            SceneShaderDetail = 3
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' The stored value is the list index. Reordering the designer items Vertex, Multi-Pass
    ''' Lightmaps and Multi-Texture Lightmaps would change what each stored number selects.
    ''' </summary>
    Private Sub Prelit_ModeList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Prelit_ModeList.SelectedIndexChanged
        ' SelectedIndex is -1 while nothing is selected. That matches no branch, so clearing the
        ' selection leaves Prelit_Mode at its last index instead of resetting it.
        If Me.Prelit_ModeList.SelectedIndex = 0 Then
            Prelit_Mode = 0
            Exit Sub
        End If
        If Me.Prelit_ModeList.SelectedIndex = 1 Then
            Prelit_Mode = 1
            Exit Sub
        End If
        If Me.Prelit_ModeList.SelectedIndex = 2 Then
            Prelit_Mode = 2
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' The stored value is the list index, from 0 for the first filter to 5 for "Anisotropic 16x".
    ''' The item order in the designer must not change.
    ''' </summary>
    Private Sub Texture_Filter_ModeList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Texture_Filter_ModeList.SelectedIndexChanged
        ' With six items, the indexes run 0 to 5, the same range frmConfig_Activated selects from.
        ' A stored 4 selects the fifth item, and this handler stores 4 again. A SelectedIndex of
        ' -1 leaves the field unchanged.
        If Me.Texture_Filter_ModeList.SelectedIndex = 0 Then
            Texture_Filter_Mode = 0
            Exit Sub
        End If
        If Me.Texture_Filter_ModeList.SelectedIndex = 1 Then
            Texture_Filter_Mode = 1
            Exit Sub
        End If
        If Me.Texture_Filter_ModeList.SelectedIndex = 2 Then
            Texture_Filter_Mode = 2
            Exit Sub
        End If
        If Me.Texture_Filter_ModeList.SelectedIndex = 3 Then
            Texture_Filter_Mode = 3
            Exit Sub
        End If
        If Me.Texture_Filter_ModeList.SelectedIndex = 4 Then
            Texture_Filter_Mode = 4
            Exit Sub
        End If
        If Me.Texture_Filter_ModeList.SelectedIndex = 5 Then
            Texture_Filter_Mode = 5
            Exit Sub
        End If
    End Sub
End Class
