Partial Class SettingsForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.CheckBox36 = New System.Windows.Forms.CheckBox
        Me.Label60 = New System.Windows.Forms.Label
        Me.EnableSimpleVehicleMaterials = New System.Windows.Forms.CheckBox
        Me.CheckBox35 = New System.Windows.Forms.CheckBox
        Me.Label59 = New System.Windows.Forms.Label
        Me.EnableLQHealthHUD = New System.Windows.Forms.CheckBox
        Me.Label58 = New System.Windows.Forms.Label
        Me.EnableForegroundShadows = New System.Windows.Forms.CheckBox
        Me.CheckBox34 = New System.Windows.Forms.CheckBox
        Me.Label57 = New System.Windows.Forms.Label
        Me.EnableBetterShadows = New System.Windows.Forms.CheckBox
        Me.CheckBox33 = New System.Windows.Forms.CheckBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.EnablePCFShadows = New System.Windows.Forms.CheckBox
        Me.CheckBox32 = New System.Windows.Forms.CheckBox
        Me.EnableVSMShadows = New System.Windows.Forms.CheckBox
        Me.CheckBox30 = New System.Windows.Forms.CheckBox
        Me.Label55 = New System.Windows.Forms.Label
        Me.CheckBox31 = New System.Windows.Forms.CheckBox
        Me.EnableSmoothFrameRate = New System.Windows.Forms.CheckBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.CheckBox5 = New System.Windows.Forms.CheckBox
        Me.CheckBox6 = New System.Windows.Forms.CheckBox
        Me.CheckBox7 = New System.Windows.Forms.CheckBox
        Me.CheckBox8 = New System.Windows.Forms.CheckBox
        Me.CheckBox9 = New System.Windows.Forms.CheckBox
        Me.CheckBox10 = New System.Windows.Forms.CheckBox
        Me.CheckBox11 = New System.Windows.Forms.CheckBox
        Me.CheckBox12 = New System.Windows.Forms.CheckBox
        Me.CheckBox13 = New System.Windows.Forms.CheckBox
        Me.CheckBox14 = New System.Windows.Forms.CheckBox
        Me.CheckBox15 = New System.Windows.Forms.CheckBox
        Me.CheckBox16 = New System.Windows.Forms.CheckBox
        Me.CheckBox17 = New System.Windows.Forms.CheckBox
        Me.CheckBox18 = New System.Windows.Forms.CheckBox
        Me.CheckBox19 = New System.Windows.Forms.CheckBox
        Me.CheckBox20 = New System.Windows.Forms.CheckBox
        Me.CheckBox21 = New System.Windows.Forms.CheckBox
        Me.CheckBox22 = New System.Windows.Forms.CheckBox
        Me.CheckBox23 = New System.Windows.Forms.CheckBox
        Me.CheckBox24 = New System.Windows.Forms.CheckBox
        Me.CheckBox25 = New System.Windows.Forms.CheckBox
        Me.CheckBox26 = New System.Windows.Forms.CheckBox
        Me.CheckBox27 = New System.Windows.Forms.CheckBox
        Me.CheckBox28 = New System.Windows.Forms.CheckBox
        Me.CheckBox29 = New System.Windows.Forms.CheckBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.EnableVsync = New System.Windows.Forms.CheckBox
        Me.EnableUpscaleSP = New System.Windows.Forms.CheckBox
        Me.EnableFullscreen = New System.Windows.Forms.CheckBox
        Me.EnableEyelashes = New System.Windows.Forms.CheckBox
        Me.EnableHighPolyChars = New System.Windows.Forms.CheckBox
        Me.EnableThreadLag = New System.Windows.Forms.CheckBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.EnableTrilinear = New System.Windows.Forms.CheckBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.EnableFPRTargets = New System.Windows.Forms.CheckBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.EnableFogVolumes = New System.Windows.Forms.CheckBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.EnableLensFlares = New System.Windows.Forms.CheckBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.EnableStreamTextures = New System.Windows.Forms.CheckBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.EnableSTFronds = New System.Windows.Forms.CheckBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.EnableSTLeaves = New System.Windows.Forms.CheckBox
        Me.EnableDPDistortion = New System.Windows.Forms.CheckBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.EnableDistortion = New System.Windows.Forms.CheckBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.EnableQualityBloom = New System.Windows.Forms.CheckBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.EnableBloom = New System.Windows.Forms.CheckBox
        Me.EnableDepthOfField = New System.Windows.Forms.CheckBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.EnableDirectionalLightmaps = New System.Windows.Forms.CheckBox
        Me.EnableCDLights = New System.Windows.Forms.CheckBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.EnableLEShadows = New System.Windows.Forms.CheckBox
        Me.EnableBlobShadows = New System.Windows.Forms.CheckBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.EnableDynamicShadows = New System.Windows.Forms.CheckBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.EnableDynamicLights = New System.Windows.Forms.CheckBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.EnableLevelParticles = New System.Windows.Forms.CheckBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.EnableDynamicDecals = New System.Windows.Forms.CheckBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.EnableStaticDecals = New System.Windows.Forms.CheckBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.EnableAmbientOcclusion = New System.Windows.Forms.CheckBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.EnableMotionBlur = New System.Windows.Forms.CheckBox
        Me.ResolutionSelector = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.SaveBtn = New System.Windows.Forms.Button
        Me.CancelBtn = New System.Windows.Forms.Button
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.ShadowResolutionSelector = New System.Windows.Forms.ComboBox
        Me.Label63 = New System.Windows.Forms.Label
        Me.PlayerVehicleSelector = New System.Windows.Forms.ComboBox
        Me.Label62 = New System.Windows.Forms.Label
        Me.CharacterDNMSelector = New System.Windows.Forms.ComboBox
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.ContactSelector = New System.Windows.Forms.ComboBox
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.PlayerStatueSelector = New System.Windows.Forms.ComboBox
        Me.VehicleSharedSelector = New System.Windows.Forms.ComboBox
        Me.CharacterSharedSelector = New System.Windows.Forms.ComboBox
        Me.PlayerGraffitiSelector = New System.Windows.Forms.ComboBox
        Me.SignageSelector = New System.Windows.Forms.ComboBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.RenderTargetSelector = New System.Windows.Forms.ComboBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.LSMSelector = New System.Windows.Forms.ComboBox
        Me.VFXSelector = New System.Windows.Forms.ComboBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.UISelector = New System.Windows.Forms.ComboBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.PrimitiveSelector = New System.Windows.Forms.ComboBox
        Me.PickupSelector = New System.Windows.Forms.ComboBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.CityVehicleSelector = New System.Windows.Forms.ComboBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.PedestrianSelector = New System.Windows.Forms.ComboBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.VehicleSelector = New System.Windows.Forms.ComboBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.CharacterSelector = New System.Windows.Forms.ComboBox
        Me.PropSelector = New System.Windows.Forms.ComboBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.EnvironmentSelector = New System.Windows.Forms.ComboBox
        Me.UnknownSelector = New System.Windows.Forms.ComboBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label94 = New System.Windows.Forms.Label
        Me.TextureCreationPerFrameBox = New System.Windows.Forms.TextBox
        Me.MeshStreamingMemorySelector = New System.Windows.Forms.ComboBox
        Me.Label93 = New System.Windows.Forms.Label
        Me.Label92 = New System.Windows.Forms.Label
        Me.TexturePoolMemorySelector = New System.Windows.Forms.ComboBox
        Me.Label91 = New System.Windows.Forms.Label
        Me.TextureStreamingMemorySelector = New System.Windows.Forms.ComboBox
        Me.Label90 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.CheckBox39 = New System.Windows.Forms.CheckBox
        Me.EnableDXTNormal = New System.Windows.Forms.CheckBox
        Me.Label88 = New System.Windows.Forms.Label
        Me.CheckBox44 = New System.Windows.Forms.CheckBox
        Me.CheckBox43 = New System.Windows.Forms.CheckBox
        Me.EnableDXTOtherVehicle = New System.Windows.Forms.CheckBox
        Me.EnableDXTOtherCharacter = New System.Windows.Forms.CheckBox
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.CheckBox40 = New System.Windows.Forms.CheckBox
        Me.EnableDXTLocalVehicle = New System.Windows.Forms.CheckBox
        Me.Label85 = New System.Windows.Forms.Label
        Me.CheckBox38 = New System.Windows.Forms.CheckBox
        Me.EnableDXTLocalCharacter = New System.Windows.Forms.CheckBox
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.MaxMemoryCacheEntrySelector = New System.Windows.Forms.ComboBox
        Me.Label82 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.LCVehicleCullDistanceBox = New System.Windows.Forms.TextBox
        Me.LCVehicleLODDistanceBox = New System.Windows.Forms.TextBox
        Me.DriverCullDistanceBox = New System.Windows.Forms.TextBox
        Me.DriverLODDistanceBox = New System.Windows.Forms.TextBox
        Me.PedestrianCullDistanceBox = New System.Windows.Forms.TextBox
        Me.PedestrianLODDistanceBox = New System.Windows.Forms.TextBox
        Me.Label76 = New System.Windows.Forms.Label
        Me.VehicleCullDistanceBox = New System.Windows.Forms.TextBox
        Me.VehicleLODDistanceBox = New System.Windows.Forms.TextBox
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.CharacterLODDistance2Box = New System.Windows.Forms.TextBox
        Me.CharacterLODDistance1Box = New System.Windows.Forms.TextBox
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.ShadowFilterRadiusSelector = New System.Windows.Forms.ComboBox
        Me.ShadowDepthBiasSelector = New System.Windows.Forms.ComboBox
        Me.Label71 = New System.Windows.Forms.Label
        Me.FoliageDrawRadiusSelector = New System.Windows.Forms.ComboBox
        Me.Label70 = New System.Windows.Forms.Label
        Me.ParticleSpaceAreaSelector = New System.Windows.Forms.ComboBox
        Me.Label69 = New System.Windows.Forms.Label
        Me.SunRenderQualitySelector = New System.Windows.Forms.ComboBox
        Me.Label68 = New System.Windows.Forms.Label
        Me.MaxDynamicShadowsBox = New System.Windows.Forms.TextBox
        Me.Label67 = New System.Windows.Forms.Label
        Me.ShadowFadeDistanceBox = New System.Windows.Forms.TextBox
        Me.Label66 = New System.Windows.Forms.Label
        Me.ShadowQualityBiasSelector = New System.Windows.Forms.ComboBox
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.ParticleLODBiasSelector = New System.Windows.Forms.ComboBox
        Me.SettingsToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupBox1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CheckBox36)
        Me.GroupBox1.Controls.Add(Me.Label60)
        Me.GroupBox1.Controls.Add(Me.EnableSimpleVehicleMaterials)
        Me.GroupBox1.Controls.Add(Me.CheckBox35)
        Me.GroupBox1.Controls.Add(Me.Label59)
        Me.GroupBox1.Controls.Add(Me.EnableLQHealthHUD)
        Me.GroupBox1.Controls.Add(Me.Label58)
        Me.GroupBox1.Controls.Add(Me.EnableForegroundShadows)
        Me.GroupBox1.Controls.Add(Me.CheckBox34)
        Me.GroupBox1.Controls.Add(Me.Label57)
        Me.GroupBox1.Controls.Add(Me.EnableBetterShadows)
        Me.GroupBox1.Controls.Add(Me.CheckBox33)
        Me.GroupBox1.Controls.Add(Me.Label56)
        Me.GroupBox1.Controls.Add(Me.EnablePCFShadows)
        Me.GroupBox1.Controls.Add(Me.CheckBox32)
        Me.GroupBox1.Controls.Add(Me.EnableVSMShadows)
        Me.GroupBox1.Controls.Add(Me.CheckBox30)
        Me.GroupBox1.Controls.Add(Me.Label55)
        Me.GroupBox1.Controls.Add(Me.CheckBox31)
        Me.GroupBox1.Controls.Add(Me.EnableSmoothFrameRate)
        Me.GroupBox1.Controls.Add(Me.Label35)
        Me.GroupBox1.Controls.Add(Me.Label33)
        Me.GroupBox1.Controls.Add(Me.Label34)
        Me.GroupBox1.Controls.Add(Me.CheckBox1)
        Me.GroupBox1.Controls.Add(Me.CheckBox2)
        Me.GroupBox1.Controls.Add(Me.CheckBox3)
        Me.GroupBox1.Controls.Add(Me.CheckBox4)
        Me.GroupBox1.Controls.Add(Me.CheckBox5)
        Me.GroupBox1.Controls.Add(Me.CheckBox6)
        Me.GroupBox1.Controls.Add(Me.CheckBox7)
        Me.GroupBox1.Controls.Add(Me.CheckBox8)
        Me.GroupBox1.Controls.Add(Me.CheckBox9)
        Me.GroupBox1.Controls.Add(Me.CheckBox10)
        Me.GroupBox1.Controls.Add(Me.CheckBox11)
        Me.GroupBox1.Controls.Add(Me.CheckBox12)
        Me.GroupBox1.Controls.Add(Me.CheckBox13)
        Me.GroupBox1.Controls.Add(Me.CheckBox14)
        Me.GroupBox1.Controls.Add(Me.CheckBox15)
        Me.GroupBox1.Controls.Add(Me.CheckBox16)
        Me.GroupBox1.Controls.Add(Me.CheckBox17)
        Me.GroupBox1.Controls.Add(Me.CheckBox18)
        Me.GroupBox1.Controls.Add(Me.CheckBox19)
        Me.GroupBox1.Controls.Add(Me.CheckBox20)
        Me.GroupBox1.Controls.Add(Me.CheckBox21)
        Me.GroupBox1.Controls.Add(Me.CheckBox22)
        Me.GroupBox1.Controls.Add(Me.CheckBox23)
        Me.GroupBox1.Controls.Add(Me.CheckBox24)
        Me.GroupBox1.Controls.Add(Me.CheckBox25)
        Me.GroupBox1.Controls.Add(Me.CheckBox26)
        Me.GroupBox1.Controls.Add(Me.CheckBox27)
        Me.GroupBox1.Controls.Add(Me.CheckBox28)
        Me.GroupBox1.Controls.Add(Me.CheckBox29)
        Me.GroupBox1.Controls.Add(Me.Label32)
        Me.GroupBox1.Controls.Add(Me.Label31)
        Me.GroupBox1.Controls.Add(Me.Label30)
        Me.GroupBox1.Controls.Add(Me.Label29)
        Me.GroupBox1.Controls.Add(Me.Label28)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Controls.Add(Me.EnableVsync)
        Me.GroupBox1.Controls.Add(Me.EnableUpscaleSP)
        Me.GroupBox1.Controls.Add(Me.EnableFullscreen)
        Me.GroupBox1.Controls.Add(Me.EnableEyelashes)
        Me.GroupBox1.Controls.Add(Me.EnableHighPolyChars)
        Me.GroupBox1.Controls.Add(Me.EnableThreadLag)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.EnableTrilinear)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.EnableFPRTargets)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.EnableFogVolumes)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.EnableLensFlares)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.EnableStreamTextures)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.EnableSTFronds)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.EnableSTLeaves)
        Me.GroupBox1.Controls.Add(Me.EnableDPDistortion)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.EnableDistortion)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.EnableQualityBloom)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.EnableBloom)
        Me.GroupBox1.Controls.Add(Me.EnableDepthOfField)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.EnableDirectionalLightmaps)
        Me.GroupBox1.Controls.Add(Me.EnableCDLights)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.EnableLEShadows)
        Me.GroupBox1.Controls.Add(Me.EnableBlobShadows)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.EnableDynamicShadows)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.EnableDynamicLights)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.EnableLevelParticles)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.EnableDynamicDecals)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.EnableStaticDecals)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.EnableAmbientOcclusion)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.EnableMotionBlur)
        Me.GroupBox1.Controls.Add(Me.ResolutionSelector)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(605, 427)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Video Settings"
        '
        'CheckBox36
        '
        Me.CheckBox36.AutoSize = True
        Me.CheckBox36.Checked = True
        Me.CheckBox36.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox36.Enabled = False
        Me.CheckBox36.Location = New System.Drawing.Point(541, 383)
        Me.CheckBox36.Name = "CheckBox36"
        Me.CheckBox36.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox36.TabIndex = 113
        Me.CheckBox36.UseVisualStyleBackColor = True
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(340, 383)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(134, 13)
        Me.Label60.TabIndex = 112
        Me.Label60.Text = "Simplified Vehicle Materials"
        '
        'EnableSimpleVehicleMaterials
        '
        Me.EnableSimpleVehicleMaterials.AutoSize = True
        Me.EnableSimpleVehicleMaterials.Location = New System.Drawing.Point(494, 382)
        Me.EnableSimpleVehicleMaterials.Name = "EnableSimpleVehicleMaterials"
        Me.EnableSimpleVehicleMaterials.Size = New System.Drawing.Size(15, 14)
        Me.EnableSimpleVehicleMaterials.TabIndex = 111
        Me.EnableSimpleVehicleMaterials.UseVisualStyleBackColor = True
        '
        'CheckBox35
        '
        Me.CheckBox35.AutoSize = True
        Me.CheckBox35.Checked = True
        Me.CheckBox35.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox35.Enabled = False
        Me.CheckBox35.Location = New System.Drawing.Point(541, 361)
        Me.CheckBox35.Name = "CheckBox35"
        Me.CheckBox35.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox35.TabIndex = 110
        Me.CheckBox35.UseVisualStyleBackColor = True
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(340, 361)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(123, 13)
        Me.Label59.TabIndex = 109
        Me.Label59.Text = "Low Quality Health HUD"
        Me.SettingsToolTip.SetToolTip(Me.Label59, "Darkening around screen showing health doesn't last as long")
        '
        'EnableLQHealthHUD
        '
        Me.EnableLQHealthHUD.AutoSize = True
        Me.EnableLQHealthHUD.Location = New System.Drawing.Point(494, 360)
        Me.EnableLQHealthHUD.Name = "EnableLQHealthHUD"
        Me.EnableLQHealthHUD.Size = New System.Drawing.Size(15, 14)
        Me.EnableLQHealthHUD.TabIndex = 108
        Me.EnableLQHealthHUD.UseVisualStyleBackColor = True
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(340, 322)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(108, 13)
        Me.Label58.TabIndex = 107
        Me.Label58.Text = "Foreground Shadows"
        '
        'EnableForegroundShadows
        '
        Me.EnableForegroundShadows.AutoSize = True
        Me.EnableForegroundShadows.Location = New System.Drawing.Point(494, 320)
        Me.EnableForegroundShadows.Name = "EnableForegroundShadows"
        Me.EnableForegroundShadows.Size = New System.Drawing.Size(15, 14)
        Me.EnableForegroundShadows.TabIndex = 106
        Me.EnableForegroundShadows.UseVisualStyleBackColor = True
        '
        'CheckBox34
        '
        Me.CheckBox34.AutoSize = True
        Me.CheckBox34.Enabled = False
        Me.CheckBox34.Location = New System.Drawing.Point(541, 321)
        Me.CheckBox34.Name = "CheckBox34"
        Me.CheckBox34.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox34.TabIndex = 105
        Me.CheckBox34.UseVisualStyleBackColor = True
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(340, 302)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(135, 13)
        Me.Label57.TabIndex = 104
        Me.Label57.Text = "Better Modulated Shadows"
        '
        'EnableBetterShadows
        '
        Me.EnableBetterShadows.AutoSize = True
        Me.EnableBetterShadows.Location = New System.Drawing.Point(494, 300)
        Me.EnableBetterShadows.Name = "EnableBetterShadows"
        Me.EnableBetterShadows.Size = New System.Drawing.Size(15, 14)
        Me.EnableBetterShadows.TabIndex = 103
        Me.EnableBetterShadows.UseVisualStyleBackColor = True
        '
        'CheckBox33
        '
        Me.CheckBox33.AutoSize = True
        Me.CheckBox33.Checked = True
        Me.CheckBox33.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox33.Enabled = False
        Me.CheckBox33.Location = New System.Drawing.Point(541, 301)
        Me.CheckBox33.Name = "CheckBox33"
        Me.CheckBox33.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox33.TabIndex = 102
        Me.CheckBox33.UseVisualStyleBackColor = True
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(340, 282)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(125, 13)
        Me.Label56.TabIndex = 101
        Me.Label56.Text = "Branching PCF Shadows"
        Me.SettingsToolTip.SetToolTip(Me.Label56, "Softens edges of shadows")
        '
        'EnablePCFShadows
        '
        Me.EnablePCFShadows.AutoSize = True
        Me.EnablePCFShadows.Location = New System.Drawing.Point(494, 280)
        Me.EnablePCFShadows.Name = "EnablePCFShadows"
        Me.EnablePCFShadows.Size = New System.Drawing.Size(15, 14)
        Me.EnablePCFShadows.TabIndex = 100
        Me.EnablePCFShadows.UseVisualStyleBackColor = True
        '
        'CheckBox32
        '
        Me.CheckBox32.AutoSize = True
        Me.CheckBox32.Checked = True
        Me.CheckBox32.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox32.Enabled = False
        Me.CheckBox32.Location = New System.Drawing.Point(541, 281)
        Me.CheckBox32.Name = "CheckBox32"
        Me.CheckBox32.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox32.TabIndex = 99
        Me.CheckBox32.UseVisualStyleBackColor = True
        '
        'EnableVSMShadows
        '
        Me.EnableVSMShadows.AutoSize = True
        Me.EnableVSMShadows.Location = New System.Drawing.Point(494, 260)
        Me.EnableVSMShadows.Name = "EnableVSMShadows"
        Me.EnableVSMShadows.Size = New System.Drawing.Size(15, 14)
        Me.EnableVSMShadows.TabIndex = 98
        Me.EnableVSMShadows.UseVisualStyleBackColor = True
        '
        'CheckBox30
        '
        Me.CheckBox30.AutoSize = True
        Me.CheckBox30.Enabled = False
        Me.CheckBox30.Location = New System.Drawing.Point(541, 261)
        Me.CheckBox30.Name = "CheckBox30"
        Me.CheckBox30.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox30.TabIndex = 97
        Me.CheckBox30.UseVisualStyleBackColor = True
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(340, 262)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(77, 13)
        Me.Label55.TabIndex = 96
        Me.Label55.Text = "VSM Shadows"
        Me.SettingsToolTip.SetToolTip(Me.Label55, "Variance shadow maps")
        '
        'CheckBox31
        '
        Me.CheckBox31.AutoSize = True
        Me.CheckBox31.Checked = True
        Me.CheckBox31.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox31.Enabled = False
        Me.CheckBox31.Location = New System.Drawing.Point(541, 403)
        Me.CheckBox31.Name = "CheckBox31"
        Me.CheckBox31.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox31.TabIndex = 95
        Me.CheckBox31.UseVisualStyleBackColor = True
        '
        'EnableSmoothFrameRate
        '
        Me.EnableSmoothFrameRate.AutoSize = True
        Me.EnableSmoothFrameRate.Location = New System.Drawing.Point(494, 402)
        Me.EnableSmoothFrameRate.Name = "EnableSmoothFrameRate"
        Me.EnableSmoothFrameRate.Size = New System.Drawing.Size(15, 14)
        Me.EnableSmoothFrameRate.TabIndex = 94
        Me.EnableSmoothFrameRate.UseVisualStyleBackColor = True
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(340, 401)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(101, 13)
        Me.Label35.TabIndex = 93
        Me.Label35.Text = "Smooth Frame Rate"
        Me.SettingsToolTip.SetToolTip(Me.Label35, "Caps framerate at 62")
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(526, 43)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(41, 13)
        Me.Label33.TabIndex = 92
        Me.Label33.Text = "Default"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(480, 43)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(40, 13)
        Me.Label34.TabIndex = 91
        Me.Label34.Text = "Enable"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Enabled = False
        Me.CheckBox1.Location = New System.Drawing.Point(541, 181)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox1.TabIndex = 90
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Checked = True
        Me.CheckBox2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox2.Enabled = False
        Me.CheckBox2.Location = New System.Drawing.Point(541, 201)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox2.TabIndex = 89
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Checked = True
        Me.CheckBox3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox3.Enabled = False
        Me.CheckBox3.Location = New System.Drawing.Point(541, 221)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox3.TabIndex = 88
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Enabled = False
        Me.CheckBox4.Location = New System.Drawing.Point(541, 341)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox4.TabIndex = 87
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Enabled = False
        Me.CheckBox5.Location = New System.Drawing.Point(541, 241)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox5.TabIndex = 86
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Checked = True
        Me.CheckBox6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox6.Enabled = False
        Me.CheckBox6.Location = New System.Drawing.Point(541, 161)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox6.TabIndex = 85
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Checked = True
        Me.CheckBox7.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox7.Enabled = False
        Me.CheckBox7.Location = New System.Drawing.Point(541, 141)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox7.TabIndex = 84
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Checked = True
        Me.CheckBox8.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox8.Enabled = False
        Me.CheckBox8.Location = New System.Drawing.Point(541, 121)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox8.TabIndex = 83
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Checked = True
        Me.CheckBox9.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox9.Enabled = False
        Me.CheckBox9.Location = New System.Drawing.Point(541, 101)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox9.TabIndex = 82
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'CheckBox10
        '
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.Checked = True
        Me.CheckBox10.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox10.Enabled = False
        Me.CheckBox10.Location = New System.Drawing.Point(541, 81)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox10.TabIndex = 81
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'CheckBox11
        '
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.Enabled = False
        Me.CheckBox11.Location = New System.Drawing.Point(541, 61)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox11.TabIndex = 80
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'CheckBox12
        '
        Me.CheckBox12.AutoSize = True
        Me.CheckBox12.Checked = True
        Me.CheckBox12.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox12.Enabled = False
        Me.CheckBox12.Location = New System.Drawing.Point(207, 404)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox12.TabIndex = 79
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'CheckBox13
        '
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.Checked = True
        Me.CheckBox13.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox13.Enabled = False
        Me.CheckBox13.Location = New System.Drawing.Point(207, 384)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox13.TabIndex = 78
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'CheckBox14
        '
        Me.CheckBox14.AutoSize = True
        Me.CheckBox14.Checked = True
        Me.CheckBox14.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox14.Enabled = False
        Me.CheckBox14.Location = New System.Drawing.Point(207, 364)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox14.TabIndex = 77
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'CheckBox15
        '
        Me.CheckBox15.AutoSize = True
        Me.CheckBox15.Enabled = False
        Me.CheckBox15.Location = New System.Drawing.Point(207, 342)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox15.TabIndex = 76
        Me.CheckBox15.UseVisualStyleBackColor = True
        '
        'CheckBox16
        '
        Me.CheckBox16.AutoSize = True
        Me.CheckBox16.Enabled = False
        Me.CheckBox16.Location = New System.Drawing.Point(207, 322)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox16.TabIndex = 75
        Me.CheckBox16.UseVisualStyleBackColor = True
        '
        'CheckBox17
        '
        Me.CheckBox17.AutoSize = True
        Me.CheckBox17.Checked = True
        Me.CheckBox17.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox17.Enabled = False
        Me.CheckBox17.Location = New System.Drawing.Point(207, 302)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox17.TabIndex = 74
        Me.CheckBox17.UseVisualStyleBackColor = True
        '
        'CheckBox18
        '
        Me.CheckBox18.AutoSize = True
        Me.CheckBox18.Checked = True
        Me.CheckBox18.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox18.Enabled = False
        Me.CheckBox18.Location = New System.Drawing.Point(207, 262)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox18.TabIndex = 73
        Me.CheckBox18.UseVisualStyleBackColor = True
        '
        'CheckBox19
        '
        Me.CheckBox19.AutoSize = True
        Me.CheckBox19.Checked = True
        Me.CheckBox19.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox19.Enabled = False
        Me.CheckBox19.Location = New System.Drawing.Point(207, 222)
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox19.TabIndex = 72
        Me.CheckBox19.UseVisualStyleBackColor = True
        '
        'CheckBox20
        '
        Me.CheckBox20.AutoSize = True
        Me.CheckBox20.Enabled = False
        Me.CheckBox20.Location = New System.Drawing.Point(207, 202)
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox20.TabIndex = 71
        Me.CheckBox20.UseVisualStyleBackColor = True
        '
        'CheckBox21
        '
        Me.CheckBox21.AutoSize = True
        Me.CheckBox21.Checked = True
        Me.CheckBox21.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox21.Enabled = False
        Me.CheckBox21.Location = New System.Drawing.Point(207, 182)
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox21.TabIndex = 70
        Me.CheckBox21.UseVisualStyleBackColor = True
        '
        'CheckBox22
        '
        Me.CheckBox22.AutoSize = True
        Me.CheckBox22.Checked = True
        Me.CheckBox22.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox22.Enabled = False
        Me.CheckBox22.Location = New System.Drawing.Point(207, 162)
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox22.TabIndex = 69
        Me.CheckBox22.UseVisualStyleBackColor = True
        '
        'CheckBox23
        '
        Me.CheckBox23.AutoSize = True
        Me.CheckBox23.Checked = True
        Me.CheckBox23.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox23.Enabled = False
        Me.CheckBox23.Location = New System.Drawing.Point(207, 142)
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox23.TabIndex = 68
        Me.CheckBox23.UseVisualStyleBackColor = True
        '
        'CheckBox24
        '
        Me.CheckBox24.AutoSize = True
        Me.CheckBox24.Checked = True
        Me.CheckBox24.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox24.Enabled = False
        Me.CheckBox24.Location = New System.Drawing.Point(207, 122)
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox24.TabIndex = 67
        Me.CheckBox24.UseVisualStyleBackColor = True
        '
        'CheckBox25
        '
        Me.CheckBox25.AutoSize = True
        Me.CheckBox25.Enabled = False
        Me.CheckBox25.Location = New System.Drawing.Point(207, 102)
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox25.TabIndex = 66
        Me.CheckBox25.UseVisualStyleBackColor = True
        '
        'CheckBox26
        '
        Me.CheckBox26.AutoSize = True
        Me.CheckBox26.Checked = True
        Me.CheckBox26.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox26.Enabled = False
        Me.CheckBox26.Location = New System.Drawing.Point(207, 82)
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox26.TabIndex = 65
        Me.CheckBox26.UseVisualStyleBackColor = True
        '
        'CheckBox27
        '
        Me.CheckBox27.AutoSize = True
        Me.CheckBox27.Checked = True
        Me.CheckBox27.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox27.Enabled = False
        Me.CheckBox27.Location = New System.Drawing.Point(207, 62)
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox27.TabIndex = 64
        Me.CheckBox27.UseVisualStyleBackColor = True
        '
        'CheckBox28
        '
        Me.CheckBox28.AutoSize = True
        Me.CheckBox28.Enabled = False
        Me.CheckBox28.Location = New System.Drawing.Point(207, 282)
        Me.CheckBox28.Name = "CheckBox28"
        Me.CheckBox28.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox28.TabIndex = 63
        Me.CheckBox28.UseVisualStyleBackColor = True
        '
        'CheckBox29
        '
        Me.CheckBox29.AutoSize = True
        Me.CheckBox29.Checked = True
        Me.CheckBox29.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox29.Enabled = False
        Me.CheckBox29.Location = New System.Drawing.Point(207, 242)
        Me.CheckBox29.Name = "CheckBox29"
        Me.CheckBox29.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox29.TabIndex = 62
        Me.CheckBox29.UseVisualStyleBackColor = True
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(193, 45)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(41, 13)
        Me.Label32.TabIndex = 61
        Me.Label32.Text = "Default"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(147, 45)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(40, 13)
        Me.Label31.TabIndex = 60
        Me.Label31.Text = "Enable"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(340, 241)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(118, 13)
        Me.Label30.TabIndex = 59
        Me.Label30.Text = "Enable High Poly Chars"
        Me.SettingsToolTip.SetToolTip(Me.Label30, "Increases the polygon complexity of characters")
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(340, 341)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(93, 13)
        Me.Label29.TabIndex = 58
        Me.Label29.Text = "Render Eyelashes"
        Me.SettingsToolTip.SetToolTip(Me.Label29, "Renders character eyelashes")
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(340, 221)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(55, 13)
        Me.Label28.TabIndex = 57
        Me.Label28.Text = "Fullscreen"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(340, 201)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(141, 13)
        Me.Label27.TabIndex = 56
        Me.Label27.Text = "Upscale Screen Percentage"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(340, 181)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(58, 13)
        Me.Label26.TabIndex = 55
        Me.Label26.Text = "Use Vsync"
        '
        'EnableVsync
        '
        Me.EnableVsync.AutoSize = True
        Me.EnableVsync.Location = New System.Drawing.Point(494, 180)
        Me.EnableVsync.Name = "EnableVsync"
        Me.EnableVsync.Size = New System.Drawing.Size(15, 14)
        Me.EnableVsync.TabIndex = 54
        Me.EnableVsync.UseVisualStyleBackColor = True
        '
        'EnableUpscaleSP
        '
        Me.EnableUpscaleSP.AutoSize = True
        Me.EnableUpscaleSP.Location = New System.Drawing.Point(494, 200)
        Me.EnableUpscaleSP.Name = "EnableUpscaleSP"
        Me.EnableUpscaleSP.Size = New System.Drawing.Size(15, 14)
        Me.EnableUpscaleSP.TabIndex = 53
        Me.EnableUpscaleSP.UseVisualStyleBackColor = True
        '
        'EnableFullscreen
        '
        Me.EnableFullscreen.AutoSize = True
        Me.EnableFullscreen.Location = New System.Drawing.Point(494, 220)
        Me.EnableFullscreen.Name = "EnableFullscreen"
        Me.EnableFullscreen.Size = New System.Drawing.Size(15, 14)
        Me.EnableFullscreen.TabIndex = 52
        Me.EnableFullscreen.UseVisualStyleBackColor = True
        '
        'EnableEyelashes
        '
        Me.EnableEyelashes.AutoSize = True
        Me.EnableEyelashes.Location = New System.Drawing.Point(494, 340)
        Me.EnableEyelashes.Name = "EnableEyelashes"
        Me.EnableEyelashes.Size = New System.Drawing.Size(15, 14)
        Me.EnableEyelashes.TabIndex = 51
        Me.EnableEyelashes.UseVisualStyleBackColor = True
        '
        'EnableHighPolyChars
        '
        Me.EnableHighPolyChars.AutoSize = True
        Me.EnableHighPolyChars.Location = New System.Drawing.Point(494, 240)
        Me.EnableHighPolyChars.Name = "EnableHighPolyChars"
        Me.EnableHighPolyChars.Size = New System.Drawing.Size(15, 14)
        Me.EnableHighPolyChars.TabIndex = 50
        Me.EnableHighPolyChars.UseVisualStyleBackColor = True
        '
        'EnableThreadLag
        '
        Me.EnableThreadLag.AutoSize = True
        Me.EnableThreadLag.Location = New System.Drawing.Point(494, 160)
        Me.EnableThreadLag.Name = "EnableThreadLag"
        Me.EnableThreadLag.Size = New System.Drawing.Size(15, 14)
        Me.EnableThreadLag.TabIndex = 49
        Me.EnableThreadLag.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(340, 161)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(117, 13)
        Me.Label25.TabIndex = 48
        Me.Label25.Text = "One Frame Thread Lag"
        Me.SettingsToolTip.SetToolTip(Me.Label25, "Allows game thread to continue past render thread for one frame and not have to w" & _
                "ait.")
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(340, 141)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(44, 13)
        Me.Label24.TabIndex = 47
        Me.Label24.Text = "Trilinear"
        Me.SettingsToolTip.SetToolTip(Me.Label24, "Improves the appearance of textures")
        '
        'EnableTrilinear
        '
        Me.EnableTrilinear.AutoSize = True
        Me.EnableTrilinear.Location = New System.Drawing.Point(494, 140)
        Me.EnableTrilinear.Name = "EnableTrilinear"
        Me.EnableTrilinear.Size = New System.Drawing.Size(15, 14)
        Me.EnableTrilinear.TabIndex = 46
        Me.EnableTrilinear.UseVisualStyleBackColor = True
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(340, 121)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(148, 13)
        Me.Label23.TabIndex = 45
        Me.Label23.Text = "Floating Point Render Targets"
        Me.SettingsToolTip.SetToolTip(Me.Label23, "Provides certain post processing effects")
        '
        'EnableFPRTargets
        '
        Me.EnableFPRTargets.AutoSize = True
        Me.EnableFPRTargets.Location = New System.Drawing.Point(494, 120)
        Me.EnableFPRTargets.Name = "EnableFPRTargets"
        Me.EnableFPRTargets.Size = New System.Drawing.Size(15, 14)
        Me.EnableFPRTargets.TabIndex = 44
        Me.EnableFPRTargets.UseVisualStyleBackColor = True
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(340, 101)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(68, 13)
        Me.Label22.TabIndex = 43
        Me.Label22.Text = "Fog Volumes"
        '
        'EnableFogVolumes
        '
        Me.EnableFogVolumes.AutoSize = True
        Me.EnableFogVolumes.Location = New System.Drawing.Point(494, 100)
        Me.EnableFogVolumes.Name = "EnableFogVolumes"
        Me.EnableFogVolumes.Size = New System.Drawing.Size(15, 14)
        Me.EnableFogVolumes.TabIndex = 42
        Me.EnableFogVolumes.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(340, 81)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(61, 13)
        Me.Label21.TabIndex = 41
        Me.Label21.Text = "Lens Flares"
        '
        'EnableLensFlares
        '
        Me.EnableLensFlares.AutoSize = True
        Me.EnableLensFlares.Location = New System.Drawing.Point(494, 80)
        Me.EnableLensFlares.Name = "EnableLensFlares"
        Me.EnableLensFlares.Size = New System.Drawing.Size(15, 14)
        Me.EnableLensFlares.TabIndex = 40
        Me.EnableLensFlares.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(340, 61)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(120, 13)
        Me.Label20.TabIndex = 39
        Me.Label20.Text = "Only Stream In Textures"
        '
        'EnableStreamTextures
        '
        Me.EnableStreamTextures.AutoSize = True
        Me.EnableStreamTextures.Location = New System.Drawing.Point(494, 60)
        Me.EnableStreamTextures.Name = "EnableStreamTextures"
        Me.EnableStreamTextures.Size = New System.Drawing.Size(15, 14)
        Me.EnableStreamTextures.TabIndex = 38
        Me.EnableStreamTextures.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(6, 404)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(98, 13)
        Me.Label19.TabIndex = 37
        Me.Label19.Text = "Speed Tree Fronds"
        Me.SettingsToolTip.SetToolTip(Me.Label19, "Displays foliage in certain areas")
        '
        'EnableSTFronds
        '
        Me.EnableSTFronds.AutoSize = True
        Me.EnableSTFronds.Location = New System.Drawing.Point(160, 403)
        Me.EnableSTFronds.Name = "EnableSTFronds"
        Me.EnableSTFronds.Size = New System.Drawing.Size(15, 14)
        Me.EnableSTFronds.TabIndex = 36
        Me.EnableSTFronds.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(6, 384)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(101, 13)
        Me.Label18.TabIndex = 35
        Me.Label18.Text = "Speed Tree Leaves"
        Me.SettingsToolTip.SetToolTip(Me.Label18, "Displays foliage in certain areas")
        '
        'EnableSTLeaves
        '
        Me.EnableSTLeaves.AutoSize = True
        Me.EnableSTLeaves.Location = New System.Drawing.Point(160, 383)
        Me.EnableSTLeaves.Name = "EnableSTLeaves"
        Me.EnableSTLeaves.Size = New System.Drawing.Size(15, 14)
        Me.EnableSTLeaves.TabIndex = 34
        Me.EnableSTLeaves.UseVisualStyleBackColor = True
        '
        'EnableDPDistortion
        '
        Me.EnableDPDistortion.AutoSize = True
        Me.EnableDPDistortion.Location = New System.Drawing.Point(160, 363)
        Me.EnableDPDistortion.Name = "EnableDPDistortion"
        Me.EnableDPDistortion.Size = New System.Drawing.Size(15, 14)
        Me.EnableDPDistortion.TabIndex = 33
        Me.EnableDPDistortion.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(6, 364)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(115, 13)
        Me.Label17.TabIndex = 32
        Me.Label17.Text = "Drop Particle Distortion"
        Me.SettingsToolTip.SetToolTip(Me.Label17, "Lower quality particle effects")
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(6, 342)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(51, 13)
        Me.Label16.TabIndex = 31
        Me.Label16.Text = "Distortion"
        '
        'EnableDistortion
        '
        Me.EnableDistortion.AutoSize = True
        Me.EnableDistortion.Location = New System.Drawing.Point(160, 341)
        Me.EnableDistortion.Name = "EnableDistortion"
        Me.EnableDistortion.Size = New System.Drawing.Size(15, 14)
        Me.EnableDistortion.TabIndex = 30
        Me.EnableDistortion.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(6, 322)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(71, 13)
        Me.Label15.TabIndex = 29
        Me.Label15.Text = "Quality Bloom"
        Me.SettingsToolTip.SetToolTip(Me.Label15, "More accurate form of Bloom")
        '
        'EnableQualityBloom
        '
        Me.EnableQualityBloom.AutoSize = True
        Me.EnableQualityBloom.Location = New System.Drawing.Point(160, 321)
        Me.EnableQualityBloom.Name = "EnableQualityBloom"
        Me.EnableQualityBloom.Size = New System.Drawing.Size(15, 14)
        Me.EnableQualityBloom.TabIndex = 28
        Me.EnableQualityBloom.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(6, 302)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(36, 13)
        Me.Label14.TabIndex = 27
        Me.Label14.Text = "Bloom"
        '
        'EnableBloom
        '
        Me.EnableBloom.AutoSize = True
        Me.EnableBloom.Location = New System.Drawing.Point(160, 301)
        Me.EnableBloom.Name = "EnableBloom"
        Me.EnableBloom.Size = New System.Drawing.Size(15, 14)
        Me.EnableBloom.TabIndex = 26
        Me.EnableBloom.UseVisualStyleBackColor = True
        '
        'EnableDepthOfField
        '
        Me.EnableDepthOfField.AutoSize = True
        Me.EnableDepthOfField.Location = New System.Drawing.Point(160, 261)
        Me.EnableDepthOfField.Name = "EnableDepthOfField"
        Me.EnableDepthOfField.Size = New System.Drawing.Size(15, 14)
        Me.EnableDepthOfField.TabIndex = 25
        Me.EnableDepthOfField.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(6, 262)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(75, 13)
        Me.Label13.TabIndex = 24
        Me.Label13.Text = "Depth Of Field"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(6, 222)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(108, 13)
        Me.Label12.TabIndex = 23
        Me.Label12.Text = "Directional Lightmaps"
        Me.SettingsToolTip.SetToolTip(Me.Label12, "Lighting on distant buildings")
        '
        'EnableDirectionalLightmaps
        '
        Me.EnableDirectionalLightmaps.AutoSize = True
        Me.EnableDirectionalLightmaps.Location = New System.Drawing.Point(160, 221)
        Me.EnableDirectionalLightmaps.Name = "EnableDirectionalLightmaps"
        Me.EnableDirectionalLightmaps.Size = New System.Drawing.Size(15, 14)
        Me.EnableDirectionalLightmaps.TabIndex = 22
        Me.EnableDirectionalLightmaps.UseVisualStyleBackColor = True
        '
        'EnableCDLights
        '
        Me.EnableCDLights.AutoSize = True
        Me.EnableCDLights.Location = New System.Drawing.Point(160, 201)
        Me.EnableCDLights.Name = "EnableCDLights"
        Me.EnableCDLights.Size = New System.Drawing.Size(15, 14)
        Me.EnableCDLights.TabIndex = 21
        Me.EnableCDLights.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(6, 202)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(131, 13)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "Composite Dynamic Lights"
        Me.SettingsToolTip.SetToolTip(Me.Label11, "Less accurate form of dynamic lighting")
        '
        'EnableLEShadows
        '
        Me.EnableLEShadows.AutoSize = True
        Me.EnableLEShadows.Location = New System.Drawing.Point(160, 181)
        Me.EnableLEShadows.Name = "EnableLEShadows"
        Me.EnableLEShadows.Size = New System.Drawing.Size(15, 14)
        Me.EnableLEShadows.TabIndex = 19
        Me.EnableLEShadows.UseVisualStyleBackColor = True
        '
        'EnableBlobShadows
        '
        Me.EnableBlobShadows.AutoSize = True
        Me.EnableBlobShadows.Location = New System.Drawing.Point(160, 161)
        Me.EnableBlobShadows.Name = "EnableBlobShadows"
        Me.EnableBlobShadows.Size = New System.Drawing.Size(15, 14)
        Me.EnableBlobShadows.TabIndex = 18
        Me.EnableBlobShadows.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(6, 182)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(139, 13)
        Me.Label10.TabIndex = 17
        Me.Label10.Text = "Light Environment Shadows"
        Me.SettingsToolTip.SetToolTip(Me.Label10, "Additional shadows from artifiscial light sources (e.g. lamp posts)")
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(6, 162)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(75, 13)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "Blob Shadows"
        Me.SettingsToolTip.SetToolTip(Me.Label9, "Shadowing on ground under vehicles etc.")
        '
        'EnableDynamicShadows
        '
        Me.EnableDynamicShadows.AutoSize = True
        Me.EnableDynamicShadows.Location = New System.Drawing.Point(160, 141)
        Me.EnableDynamicShadows.Name = "EnableDynamicShadows"
        Me.EnableDynamicShadows.Size = New System.Drawing.Size(15, 14)
        Me.EnableDynamicShadows.TabIndex = 15
        Me.EnableDynamicShadows.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 142)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(95, 13)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Dynamic Shadows"
        Me.SettingsToolTip.SetToolTip(Me.Label8, "Shadows under moving characters and objects")
        '
        'EnableDynamicLights
        '
        Me.EnableDynamicLights.AutoSize = True
        Me.EnableDynamicLights.Location = New System.Drawing.Point(160, 121)
        Me.EnableDynamicLights.Name = "EnableDynamicLights"
        Me.EnableDynamicLights.Size = New System.Drawing.Size(15, 14)
        Me.EnableDynamicLights.TabIndex = 13
        Me.EnableDynamicLights.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 121)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(79, 13)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Dynamic Lights"
        Me.SettingsToolTip.SetToolTip(Me.Label7, "World lighting")
        '
        'EnableLevelParticles
        '
        Me.EnableLevelParticles.AutoSize = True
        Me.EnableLevelParticles.Location = New System.Drawing.Point(160, 101)
        Me.EnableLevelParticles.Name = "EnableLevelParticles"
        Me.EnableLevelParticles.Size = New System.Drawing.Size(15, 14)
        Me.EnableLevelParticles.TabIndex = 11
        Me.EnableLevelParticles.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 101)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(76, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Level Particles"
        '
        'EnableDynamicDecals
        '
        Me.EnableDynamicDecals.AutoSize = True
        Me.EnableDynamicDecals.Location = New System.Drawing.Point(160, 81)
        Me.EnableDynamicDecals.Name = "EnableDynamicDecals"
        Me.EnableDynamicDecals.Size = New System.Drawing.Size(15, 14)
        Me.EnableDynamicDecals.TabIndex = 9
        Me.EnableDynamicDecals.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 81)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(84, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Dynamic Decals"
        '
        'EnableStaticDecals
        '
        Me.EnableStaticDecals.AutoSize = True
        Me.EnableStaticDecals.Location = New System.Drawing.Point(160, 61)
        Me.EnableStaticDecals.Name = "EnableStaticDecals"
        Me.EnableStaticDecals.Size = New System.Drawing.Size(15, 14)
        Me.EnableStaticDecals.TabIndex = 7
        Me.EnableStaticDecals.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 62)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(70, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Static Decals"
        Me.SettingsToolTip.SetToolTip(Me.Label4, "Shows graffiti throughout the districts")
        '
        'EnableAmbientOcclusion
        '
        Me.EnableAmbientOcclusion.AutoSize = True
        Me.EnableAmbientOcclusion.Location = New System.Drawing.Point(160, 281)
        Me.EnableAmbientOcclusion.Name = "EnableAmbientOcclusion"
        Me.EnableAmbientOcclusion.Size = New System.Drawing.Size(15, 14)
        Me.EnableAmbientOcclusion.TabIndex = 5
        Me.EnableAmbientOcclusion.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 282)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(95, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Ambient Occlusion"
        Me.SettingsToolTip.SetToolTip(Me.Label3, "Darkens corners and creases")
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 242)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Motion Blur"
        '
        'EnableMotionBlur
        '
        Me.EnableMotionBlur.AutoSize = True
        Me.EnableMotionBlur.Location = New System.Drawing.Point(160, 241)
        Me.EnableMotionBlur.Name = "EnableMotionBlur"
        Me.EnableMotionBlur.Size = New System.Drawing.Size(15, 14)
        Me.EnableMotionBlur.TabIndex = 2
        Me.EnableMotionBlur.UseVisualStyleBackColor = True
        '
        'ResolutionSelector
        '
        Me.ResolutionSelector.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ResolutionSelector.FormattingEnabled = True
        Me.ResolutionSelector.Items.AddRange(New Object() {"1024x768", "1280x720", "1280x768", "1280x800", "1280x960", "1280x1024", "1360x768", "1360x1024", "1366x768", "1400x1050", "1440x900", "1600x900", "1680x1050", "1776x1000", "1920x1080"})
        Me.ResolutionSelector.Location = New System.Drawing.Point(160, 13)
        Me.ResolutionSelector.Name = "ResolutionSelector"
        Me.ResolutionSelector.Size = New System.Drawing.Size(121, 21)
        Me.ResolutionSelector.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(57, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Resolution"
        '
        'SaveBtn
        '
        Me.SaveBtn.Location = New System.Drawing.Point(12, 483)
        Me.SaveBtn.Name = "SaveBtn"
        Me.SaveBtn.Size = New System.Drawing.Size(142, 41)
        Me.SaveBtn.TabIndex = 1
        Me.SaveBtn.Text = "Save"
        Me.SaveBtn.UseVisualStyleBackColor = True
        '
        'CancelBtn
        '
        Me.CancelBtn.Location = New System.Drawing.Point(495, 483)
        Me.CancelBtn.Name = "CancelBtn"
        Me.CancelBtn.Size = New System.Drawing.Size(142, 41)
        Me.CancelBtn.TabIndex = 2
        Me.CancelBtn.Text = "Cancel"
        Me.CancelBtn.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(633, 465)
        Me.TabControl1.TabIndex = 3
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(625, 439)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Video"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(625, 439)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Texture"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ShadowResolutionSelector)
        Me.GroupBox2.Controls.Add(Me.Label63)
        Me.GroupBox2.Controls.Add(Me.PlayerVehicleSelector)
        Me.GroupBox2.Controls.Add(Me.Label62)
        Me.GroupBox2.Controls.Add(Me.CharacterDNMSelector)
        Me.GroupBox2.Controls.Add(Me.Label61)
        Me.GroupBox2.Controls.Add(Me.Label54)
        Me.GroupBox2.Controls.Add(Me.Label53)
        Me.GroupBox2.Controls.Add(Me.ContactSelector)
        Me.GroupBox2.Controls.Add(Me.Label52)
        Me.GroupBox2.Controls.Add(Me.Label51)
        Me.GroupBox2.Controls.Add(Me.Label50)
        Me.GroupBox2.Controls.Add(Me.Label49)
        Me.GroupBox2.Controls.Add(Me.PlayerStatueSelector)
        Me.GroupBox2.Controls.Add(Me.VehicleSharedSelector)
        Me.GroupBox2.Controls.Add(Me.CharacterSharedSelector)
        Me.GroupBox2.Controls.Add(Me.PlayerGraffitiSelector)
        Me.GroupBox2.Controls.Add(Me.SignageSelector)
        Me.GroupBox2.Controls.Add(Me.Label48)
        Me.GroupBox2.Controls.Add(Me.RenderTargetSelector)
        Me.GroupBox2.Controls.Add(Me.Label47)
        Me.GroupBox2.Controls.Add(Me.LSMSelector)
        Me.GroupBox2.Controls.Add(Me.VFXSelector)
        Me.GroupBox2.Controls.Add(Me.Label46)
        Me.GroupBox2.Controls.Add(Me.Label45)
        Me.GroupBox2.Controls.Add(Me.UISelector)
        Me.GroupBox2.Controls.Add(Me.Label44)
        Me.GroupBox2.Controls.Add(Me.Label43)
        Me.GroupBox2.Controls.Add(Me.PrimitiveSelector)
        Me.GroupBox2.Controls.Add(Me.PickupSelector)
        Me.GroupBox2.Controls.Add(Me.Label42)
        Me.GroupBox2.Controls.Add(Me.CityVehicleSelector)
        Me.GroupBox2.Controls.Add(Me.Label41)
        Me.GroupBox2.Controls.Add(Me.PedestrianSelector)
        Me.GroupBox2.Controls.Add(Me.Label40)
        Me.GroupBox2.Controls.Add(Me.VehicleSelector)
        Me.GroupBox2.Controls.Add(Me.Label39)
        Me.GroupBox2.Controls.Add(Me.CharacterSelector)
        Me.GroupBox2.Controls.Add(Me.PropSelector)
        Me.GroupBox2.Controls.Add(Me.Label38)
        Me.GroupBox2.Controls.Add(Me.Label37)
        Me.GroupBox2.Controls.Add(Me.EnvironmentSelector)
        Me.GroupBox2.Controls.Add(Me.UnknownSelector)
        Me.GroupBox2.Controls.Add(Me.Label36)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(605, 427)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Texture Settings"
        '
        'ShadowResolutionSelector
        '
        Me.ShadowResolutionSelector.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ShadowResolutionSelector.FormattingEnabled = True
        Me.ShadowResolutionSelector.Items.AddRange(New Object() {"Low Quality (Default)", "Medium Quality", "High Quality"})
        Me.ShadowResolutionSelector.Location = New System.Drawing.Point(148, 289)
        Me.ShadowResolutionSelector.MaxDropDownItems = 12
        Me.ShadowResolutionSelector.Name = "ShadowResolutionSelector"
        Me.ShadowResolutionSelector.Size = New System.Drawing.Size(121, 21)
        Me.ShadowResolutionSelector.TabIndex = 45
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(6, 297)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(99, 13)
        Me.Label63.TabIndex = 44
        Me.Label63.Text = "Shadow Resolution"
        '
        'PlayerVehicleSelector
        '
        Me.PlayerVehicleSelector.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PlayerVehicleSelector.FormattingEnabled = True
        Me.PlayerVehicleSelector.Items.AddRange(New Object() {"None", "Low Quality", "High Quality (Default)"})
        Me.PlayerVehicleSelector.Location = New System.Drawing.Point(458, 289)
        Me.PlayerVehicleSelector.MaxDropDownItems = 12
        Me.PlayerVehicleSelector.Name = "PlayerVehicleSelector"
        Me.PlayerVehicleSelector.Size = New System.Drawing.Size(121, 21)
        Me.PlayerVehicleSelector.TabIndex = 43
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(291, 297)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(74, 13)
        Me.Label62.TabIndex = 42
        Me.Label62.Text = "Player Vehicle"
        Me.SettingsToolTip.SetToolTip(Me.Label62, "Controls quality of players vehicle")
        '
        'CharacterDNMSelector
        '
        Me.CharacterDNMSelector.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CharacterDNMSelector.FormattingEnabled = True
        Me.CharacterDNMSelector.Items.AddRange(New Object() {"1", "4", "8", "16", "32", "64", "128", "256", "512", "1024 (Default)"})
        Me.CharacterDNMSelector.Location = New System.Drawing.Point(458, 262)
        Me.CharacterDNMSelector.MaxDropDownItems = 12
        Me.CharacterDNMSelector.Name = "CharacterDNMSelector"
        Me.CharacterDNMSelector.Size = New System.Drawing.Size(121, 21)
        Me.CharacterDNMSelector.TabIndex = 41
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(291, 270)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(126, 13)
        Me.Label61.TabIndex = 40
        Me.Label61.Text = "Character Diff/Norm Map"
        Me.SettingsToolTip.SetToolTip(Me.Label61, "Controls quality of players character")
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(291, 243)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(88, 13)
        Me.Label54.TabIndex = 39
        Me.Label54.Text = "Contact Textures"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(291, 216)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(123, 13)
        Me.Label53.TabIndex = 38
        Me.Label53.Text = "Shared Vehicle Textures"
        Me.SettingsToolTip.SetToolTip(Me.Label53, "Textures shared by vehicles (e.g. license plates)")
        '
        'ContactSelector
        '
        Me.ContactSelector.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ContactSelector.FormattingEnabled = True
        Me.ContactSelector.Items.AddRange(New Object() {"16", "32", "64", "128", "256", "512", "1024", "2048", "4096 (Default)"})
        Me.ContactSelector.Location = New System.Drawing.Point(458, 235)
        Me.ContactSelector.MaxDropDownItems = 12
        Me.ContactSelector.Name = "ContactSelector"
        Me.ContactSelector.Size = New System.Drawing.Size(121, 21)
        Me.ContactSelector.TabIndex = 37
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(291, 189)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(134, 13)
        Me.Label52.TabIndex = 36
        Me.Label52.Text = "Shared Character Textures"
        Me.SettingsToolTip.SetToolTip(Me.Label52, "Texures shared by characters (e.g. hair)")
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(291, 162)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(114, 13)
        Me.Label51.TabIndex = 35
        Me.Label51.Text = "Player Statue Textures"
        Me.SettingsToolTip.SetToolTip(Me.Label51, "Statues and vehicle display point texture (mostly found in social)")
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(291, 135)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(119, 13)
        Me.Label50.TabIndex = 34
        Me.Label50.Text = "Mission Graffiti Textures"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(291, 108)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(90, 13)
        Me.Label49.TabIndex = 33
        Me.Label49.Text = "Signage Textures"
        Me.SettingsToolTip.SetToolTip(Me.Label49, "Sign textures (e.g. billboards and stop signs etc.)")
        '
        'PlayerStatueSelector
        '
        Me.PlayerStatueSelector.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PlayerStatueSelector.FormattingEnabled = True
        Me.PlayerStatueSelector.Items.AddRange(New Object() {"16", "32", "64", "128", "256", "512", "1024", "2048", "4096 (Default)"})
        Me.PlayerStatueSelector.Location = New System.Drawing.Point(458, 154)
        Me.PlayerStatueSelector.MaxDropDownItems = 12
        Me.PlayerStatueSelector.Name = "PlayerStatueSelector"
        Me.PlayerStatueSelector.Size = New System.Drawing.Size(121, 21)
        Me.PlayerStatueSelector.TabIndex = 32
        '
        'VehicleSharedSelector
        '
        Me.VehicleSharedSelector.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.VehicleSharedSelector.FormattingEnabled = True
        Me.VehicleSharedSelector.Items.AddRange(New Object() {"16", "32", "64", "128", "256", "512", "1024", "2048", "4096 (Default)"})
        Me.VehicleSharedSelector.Location = New System.Drawing.Point(458, 208)
        Me.VehicleSharedSelector.MaxDropDownItems = 12
        Me.VehicleSharedSelector.Name = "VehicleSharedSelector"
        Me.VehicleSharedSelector.Size = New System.Drawing.Size(121, 21)
        Me.VehicleSharedSelector.TabIndex = 31
        '
        'CharacterSharedSelector
        '
        Me.CharacterSharedSelector.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CharacterSharedSelector.FormattingEnabled = True
        Me.CharacterSharedSelector.Items.AddRange(New Object() {"16", "32", "64", "128", "256", "512", "1024", "2048", "4096 (Default)"})
        Me.CharacterSharedSelector.Location = New System.Drawing.Point(458, 181)
        Me.CharacterSharedSelector.MaxDropDownItems = 12
        Me.CharacterSharedSelector.Name = "CharacterSharedSelector"
        Me.CharacterSharedSelector.Size = New System.Drawing.Size(121, 21)
        Me.CharacterSharedSelector.TabIndex = 30
        '
        'PlayerGraffitiSelector
        '
        Me.PlayerGraffitiSelector.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PlayerGraffitiSelector.FormattingEnabled = True
        Me.PlayerGraffitiSelector.Items.AddRange(New Object() {"16", "32", "64", "128", "256", "512", "1024", "2048", "4096 (Default)"})
        Me.PlayerGraffitiSelector.Location = New System.Drawing.Point(458, 127)
        Me.PlayerGraffitiSelector.MaxDropDownItems = 12
        Me.PlayerGraffitiSelector.Name = "PlayerGraffitiSelector"
        Me.PlayerGraffitiSelector.Size = New System.Drawing.Size(121, 21)
        Me.PlayerGraffitiSelector.TabIndex = 29
        '
        'SignageSelector
        '
        Me.SignageSelector.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SignageSelector.FormattingEnabled = True
        Me.SignageSelector.Items.AddRange(New Object() {"16", "32", "64", "128", "256", "512", "1024", "2048", "4096 (Default)"})
        Me.SignageSelector.Location = New System.Drawing.Point(458, 100)
        Me.SignageSelector.MaxDropDownItems = 12
        Me.SignageSelector.Name = "SignageSelector"
        Me.SignageSelector.Size = New System.Drawing.Size(121, 21)
        Me.SignageSelector.TabIndex = 28
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(291, 81)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(120, 13)
        Me.Label48.TabIndex = 27
        Me.Label48.Text = "Render Target Textures"
        '
        'RenderTargetSelector
        '
        Me.RenderTargetSelector.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RenderTargetSelector.FormattingEnabled = True
        Me.RenderTargetSelector.Items.AddRange(New Object() {"16", "32", "64", "128", "256", "512", "1024", "2048", "4096 (Default)"})
        Me.RenderTargetSelector.Location = New System.Drawing.Point(458, 73)
        Me.RenderTargetSelector.MaxDropDownItems = 12
        Me.RenderTargetSelector.Name = "RenderTargetSelector"
        Me.RenderTargetSelector.Size = New System.Drawing.Size(121, 21)
        Me.RenderTargetSelector.TabIndex = 26
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(291, 54)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(161, 13)
        Me.Label47.TabIndex = 25
        Me.Label47.Text = "Light and Shadow Map Textures"
        Me.SettingsToolTip.SetToolTip(Me.Label47, "Shadows cast by buildings")
        '
        'LSMSelector
        '
        Me.LSMSelector.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LSMSelector.FormattingEnabled = True
        Me.LSMSelector.Items.AddRange(New Object() {"16", "32", "64", "128", "256", "512", "1024", "2048", "4096 (Default)"})
        Me.LSMSelector.Location = New System.Drawing.Point(458, 46)
        Me.LSMSelector.MaxDropDownItems = 12
        Me.LSMSelector.Name = "LSMSelector"
        Me.LSMSelector.Size = New System.Drawing.Size(121, 21)
        Me.LSMSelector.TabIndex = 24
        '
        'VFXSelector
        '
        Me.VFXSelector.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.VFXSelector.FormattingEnabled = True
        Me.VFXSelector.Items.AddRange(New Object() {"16", "32", "64", "128 (Default)", "256", "512", "1024", "2048", "4096"})
        Me.VFXSelector.Location = New System.Drawing.Point(458, 19)
        Me.VFXSelector.MaxDropDownItems = 12
        Me.VFXSelector.Name = "VFXSelector"
        Me.VFXSelector.Size = New System.Drawing.Size(121, 21)
        Me.VFXSelector.TabIndex = 23
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(291, 27)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(71, 13)
        Me.Label46.TabIndex = 22
        Me.Label46.Text = "VFX Textures"
        Me.SettingsToolTip.SetToolTip(Me.Label46, "Visual effects textures (e.g. explosions muzzle flashes)")
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(6, 270)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(62, 13)
        Me.Label45.TabIndex = 20
        Me.Label45.Text = "UI Textures"
        Me.SettingsToolTip.SetToolTip(Me.Label45, "User interface texture")
        '
        'UISelector
        '
        Me.UISelector.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UISelector.FormattingEnabled = True
        Me.UISelector.Items.AddRange(New Object() {"1024", "2048", "4096 (Default)"})
        Me.UISelector.Location = New System.Drawing.Point(148, 262)
        Me.UISelector.MaxDropDownItems = 12
        Me.UISelector.Name = "UISelector"
        Me.UISelector.Size = New System.Drawing.Size(121, 21)
        Me.UISelector.TabIndex = 19
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(6, 243)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(90, 13)
        Me.Label44.TabIndex = 18
        Me.Label44.Text = "Primitive Textures"
        Me.SettingsToolTip.SetToolTip(Me.Label44, "Seems to control symbol transparency")
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(6, 216)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(136, 13)
        Me.Label43.TabIndex = 17
        Me.Label43.Text = "Item and Weapon Textures"
        Me.SettingsToolTip.SetToolTip(Me.Label43, "Caryable item textures")
        '
        'PrimitiveSelector
        '
        Me.PrimitiveSelector.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PrimitiveSelector.FormattingEnabled = True
        Me.PrimitiveSelector.Items.AddRange(New Object() {"16", "32", "64", "128", "256", "512", "1024", "2048", "4096 (Default)"})
        Me.PrimitiveSelector.Location = New System.Drawing.Point(148, 235)
        Me.PrimitiveSelector.MaxDropDownItems = 12
        Me.PrimitiveSelector.Name = "PrimitiveSelector"
        Me.PrimitiveSelector.Size = New System.Drawing.Size(121, 21)
        Me.PrimitiveSelector.TabIndex = 16
        '
        'PickupSelector
        '
        Me.PickupSelector.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PickupSelector.FormattingEnabled = True
        Me.PickupSelector.Items.AddRange(New Object() {"16", "32", "64", "128", "256", "512", "1024", "2048", "4096 (Default)"})
        Me.PickupSelector.Location = New System.Drawing.Point(148, 208)
        Me.PickupSelector.MaxDropDownItems = 12
        Me.PickupSelector.Name = "PickupSelector"
        Me.PickupSelector.Size = New System.Drawing.Size(121, 21)
        Me.PickupSelector.TabIndex = 15
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(6, 189)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(106, 13)
        Me.Label42.TabIndex = 14
        Me.Label42.Text = "City Vehicle Textures"
        Me.SettingsToolTip.SetToolTip(Me.Label42, "Living city vehicle textures")
        '
        'CityVehicleSelector
        '
        Me.CityVehicleSelector.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CityVehicleSelector.FormattingEnabled = True
        Me.CityVehicleSelector.Items.AddRange(New Object() {"16", "32", "64", "128", "256", "512", "1024", "2048", "4096 (Default)"})
        Me.CityVehicleSelector.Location = New System.Drawing.Point(148, 181)
        Me.CityVehicleSelector.MaxDropDownItems = 12
        Me.CityVehicleSelector.Name = "CityVehicleSelector"
        Me.CityVehicleSelector.Size = New System.Drawing.Size(121, 21)
        Me.CityVehicleSelector.TabIndex = 13
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(6, 162)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(101, 13)
        Me.Label41.TabIndex = 12
        Me.Label41.Text = "Pedestrian Textures"
        Me.SettingsToolTip.SetToolTip(Me.Label41, "Pedesrian textures")
        '
        'PedestrianSelector
        '
        Me.PedestrianSelector.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PedestrianSelector.FormattingEnabled = True
        Me.PedestrianSelector.Items.AddRange(New Object() {"16", "32", "64", "128", "256", "512 (Default)", "1024"})
        Me.PedestrianSelector.Location = New System.Drawing.Point(148, 154)
        Me.PedestrianSelector.MaxDropDownItems = 12
        Me.PedestrianSelector.Name = "PedestrianSelector"
        Me.PedestrianSelector.Size = New System.Drawing.Size(121, 21)
        Me.PedestrianSelector.TabIndex = 11
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(6, 135)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(86, 13)
        Me.Label40.TabIndex = 10
        Me.Label40.Text = "Vehicle Textures"
        Me.SettingsToolTip.SetToolTip(Me.Label40, "Player vehicle textures")
        '
        'VehicleSelector
        '
        Me.VehicleSelector.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.VehicleSelector.FormattingEnabled = True
        Me.VehicleSelector.Items.AddRange(New Object() {"16", "32", "64", "128", "256", "512", "1024", "2048", "4096 (Default)"})
        Me.VehicleSelector.Location = New System.Drawing.Point(148, 127)
        Me.VehicleSelector.MaxDropDownItems = 12
        Me.VehicleSelector.Name = "VehicleSelector"
        Me.VehicleSelector.Size = New System.Drawing.Size(121, 21)
        Me.VehicleSelector.TabIndex = 9
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(6, 108)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(97, 13)
        Me.Label39.TabIndex = 8
        Me.Label39.Text = "Character Textures"
        Me.SettingsToolTip.SetToolTip(Me.Label39, "Player textures")
        '
        'CharacterSelector
        '
        Me.CharacterSelector.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CharacterSelector.FormattingEnabled = True
        Me.CharacterSelector.Items.AddRange(New Object() {"16", "32", "64", "128", "256", "512", "1024", "2048", "4096 (Default)"})
        Me.CharacterSelector.Location = New System.Drawing.Point(148, 100)
        Me.CharacterSelector.MaxDropDownItems = 12
        Me.CharacterSelector.Name = "CharacterSelector"
        Me.CharacterSelector.Size = New System.Drawing.Size(121, 21)
        Me.CharacterSelector.TabIndex = 7
        '
        'PropSelector
        '
        Me.PropSelector.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PropSelector.FormattingEnabled = True
        Me.PropSelector.Items.AddRange(New Object() {"16", "32", "64", "128", "256", "512", "1024", "2048", "4096 (Default)"})
        Me.PropSelector.Location = New System.Drawing.Point(148, 73)
        Me.PropSelector.MaxDropDownItems = 12
        Me.PropSelector.Name = "PropSelector"
        Me.PropSelector.Size = New System.Drawing.Size(121, 21)
        Me.PropSelector.TabIndex = 6
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(6, 81)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(73, 13)
        Me.Label38.TabIndex = 5
        Me.Label38.Text = "Prop Textures"
        Me.SettingsToolTip.SetToolTip(Me.Label38, "Textures for Joker vending machines, mail terminals, etc.")
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(6, 54)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(110, 13)
        Me.Label37.TabIndex = 4
        Me.Label37.Text = "Environment Textures"
        Me.SettingsToolTip.SetToolTip(Me.Label37, "Textures for buildings, roads, etc.")
        '
        'EnvironmentSelector
        '
        Me.EnvironmentSelector.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EnvironmentSelector.FormattingEnabled = True
        Me.EnvironmentSelector.Items.AddRange(New Object() {"16", "32", "64", "128", "256", "512", "1024", "2048", "4096 (Default)"})
        Me.EnvironmentSelector.Location = New System.Drawing.Point(148, 46)
        Me.EnvironmentSelector.MaxDropDownItems = 12
        Me.EnvironmentSelector.Name = "EnvironmentSelector"
        Me.EnvironmentSelector.Size = New System.Drawing.Size(121, 21)
        Me.EnvironmentSelector.TabIndex = 3
        '
        'UnknownSelector
        '
        Me.UnknownSelector.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UnknownSelector.FormattingEnabled = True
        Me.UnknownSelector.Items.AddRange(New Object() {"16", "32 (Default)"})
        Me.UnknownSelector.Location = New System.Drawing.Point(148, 19)
        Me.UnknownSelector.MaxDropDownItems = 6
        Me.UnknownSelector.Name = "UnknownSelector"
        Me.UnknownSelector.Size = New System.Drawing.Size(121, 21)
        Me.UnknownSelector.TabIndex = 2
        Me.UnknownSelector.Tag = ""
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(6, 27)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(92, 13)
        Me.Label36.TabIndex = 1
        Me.Label36.Text = "Unknown Texture"
        Me.SettingsToolTip.SetToolTip(Me.Label36, "Small texture on tires not noticeable.")
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage3.Controls.Add(Me.GroupBox3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(625, 439)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Other"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label94)
        Me.GroupBox3.Controls.Add(Me.TextureCreationPerFrameBox)
        Me.GroupBox3.Controls.Add(Me.MeshStreamingMemorySelector)
        Me.GroupBox3.Controls.Add(Me.Label93)
        Me.GroupBox3.Controls.Add(Me.Label92)
        Me.GroupBox3.Controls.Add(Me.TexturePoolMemorySelector)
        Me.GroupBox3.Controls.Add(Me.Label91)
        Me.GroupBox3.Controls.Add(Me.TextureStreamingMemorySelector)
        Me.GroupBox3.Controls.Add(Me.Label90)
        Me.GroupBox3.Controls.Add(Me.Label89)
        Me.GroupBox3.Controls.Add(Me.CheckBox39)
        Me.GroupBox3.Controls.Add(Me.EnableDXTNormal)
        Me.GroupBox3.Controls.Add(Me.Label88)
        Me.GroupBox3.Controls.Add(Me.CheckBox44)
        Me.GroupBox3.Controls.Add(Me.CheckBox43)
        Me.GroupBox3.Controls.Add(Me.EnableDXTOtherVehicle)
        Me.GroupBox3.Controls.Add(Me.EnableDXTOtherCharacter)
        Me.GroupBox3.Controls.Add(Me.Label87)
        Me.GroupBox3.Controls.Add(Me.Label86)
        Me.GroupBox3.Controls.Add(Me.CheckBox40)
        Me.GroupBox3.Controls.Add(Me.EnableDXTLocalVehicle)
        Me.GroupBox3.Controls.Add(Me.Label85)
        Me.GroupBox3.Controls.Add(Me.CheckBox38)
        Me.GroupBox3.Controls.Add(Me.EnableDXTLocalCharacter)
        Me.GroupBox3.Controls.Add(Me.Label84)
        Me.GroupBox3.Controls.Add(Me.Label83)
        Me.GroupBox3.Controls.Add(Me.MaxMemoryCacheEntrySelector)
        Me.GroupBox3.Controls.Add(Me.Label82)
        Me.GroupBox3.Controls.Add(Me.Label81)
        Me.GroupBox3.Controls.Add(Me.Label80)
        Me.GroupBox3.Controls.Add(Me.Label79)
        Me.GroupBox3.Controls.Add(Me.Label78)
        Me.GroupBox3.Controls.Add(Me.Label77)
        Me.GroupBox3.Controls.Add(Me.LCVehicleCullDistanceBox)
        Me.GroupBox3.Controls.Add(Me.LCVehicleLODDistanceBox)
        Me.GroupBox3.Controls.Add(Me.DriverCullDistanceBox)
        Me.GroupBox3.Controls.Add(Me.DriverLODDistanceBox)
        Me.GroupBox3.Controls.Add(Me.PedestrianCullDistanceBox)
        Me.GroupBox3.Controls.Add(Me.PedestrianLODDistanceBox)
        Me.GroupBox3.Controls.Add(Me.Label76)
        Me.GroupBox3.Controls.Add(Me.VehicleCullDistanceBox)
        Me.GroupBox3.Controls.Add(Me.VehicleLODDistanceBox)
        Me.GroupBox3.Controls.Add(Me.Label75)
        Me.GroupBox3.Controls.Add(Me.Label74)
        Me.GroupBox3.Controls.Add(Me.CharacterLODDistance2Box)
        Me.GroupBox3.Controls.Add(Me.CharacterLODDistance1Box)
        Me.GroupBox3.Controls.Add(Me.Label73)
        Me.GroupBox3.Controls.Add(Me.Label72)
        Me.GroupBox3.Controls.Add(Me.ShadowFilterRadiusSelector)
        Me.GroupBox3.Controls.Add(Me.ShadowDepthBiasSelector)
        Me.GroupBox3.Controls.Add(Me.Label71)
        Me.GroupBox3.Controls.Add(Me.FoliageDrawRadiusSelector)
        Me.GroupBox3.Controls.Add(Me.Label70)
        Me.GroupBox3.Controls.Add(Me.ParticleSpaceAreaSelector)
        Me.GroupBox3.Controls.Add(Me.Label69)
        Me.GroupBox3.Controls.Add(Me.SunRenderQualitySelector)
        Me.GroupBox3.Controls.Add(Me.Label68)
        Me.GroupBox3.Controls.Add(Me.MaxDynamicShadowsBox)
        Me.GroupBox3.Controls.Add(Me.Label67)
        Me.GroupBox3.Controls.Add(Me.ShadowFadeDistanceBox)
        Me.GroupBox3.Controls.Add(Me.Label66)
        Me.GroupBox3.Controls.Add(Me.ShadowQualityBiasSelector)
        Me.GroupBox3.Controls.Add(Me.Label65)
        Me.GroupBox3.Controls.Add(Me.Label64)
        Me.GroupBox3.Controls.Add(Me.ParticleLODBiasSelector)
        Me.GroupBox3.Location = New System.Drawing.Point(3, 9)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(618, 427)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Other Settings"
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(317, 26)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(136, 13)
        Me.Label94.TabIndex = 109
        Me.Label94.Text = "Texture Creation Per Frame"
        '
        'TextureCreationPerFrameBox
        '
        Me.TextureCreationPerFrameBox.Location = New System.Drawing.Point(491, 19)
        Me.TextureCreationPerFrameBox.MaxLength = 3
        Me.TextureCreationPerFrameBox.Name = "TextureCreationPerFrameBox"
        Me.TextureCreationPerFrameBox.Size = New System.Drawing.Size(121, 20)
        Me.TextureCreationPerFrameBox.TabIndex = 108
        '
        'MeshStreamingMemorySelector
        '
        Me.MeshStreamingMemorySelector.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MeshStreamingMemorySelector.FormattingEnabled = True
        Me.MeshStreamingMemorySelector.Items.AddRange(New Object() {"Low Quality", "Medium Quality", "High Quality (Default)"})
        Me.MeshStreamingMemorySelector.Location = New System.Drawing.Point(151, 403)
        Me.MeshStreamingMemorySelector.MaxDropDownItems = 12
        Me.MeshStreamingMemorySelector.Name = "MeshStreamingMemorySelector"
        Me.MeshStreamingMemorySelector.Size = New System.Drawing.Size(121, 21)
        Me.MeshStreamingMemorySelector.TabIndex = 107
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(6, 411)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(123, 13)
        Me.Label93.TabIndex = 106
        Me.Label93.Text = "Mesh Streaming Memory"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Location = New System.Drawing.Point(6, 384)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(107, 13)
        Me.Label92.TabIndex = 105
        Me.Label92.Text = "Texture Pool Memory"
        '
        'TexturePoolMemorySelector
        '
        Me.TexturePoolMemorySelector.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TexturePoolMemorySelector.FormattingEnabled = True
        Me.TexturePoolMemorySelector.Items.AddRange(New Object() {"Low Quality", "High Quality (Default)"})
        Me.TexturePoolMemorySelector.Location = New System.Drawing.Point(151, 376)
        Me.TexturePoolMemorySelector.MaxDropDownItems = 12
        Me.TexturePoolMemorySelector.Name = "TexturePoolMemorySelector"
        Me.TexturePoolMemorySelector.Size = New System.Drawing.Size(121, 21)
        Me.TexturePoolMemorySelector.TabIndex = 104
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(6, 357)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(133, 13)
        Me.Label91.TabIndex = 103
        Me.Label91.Text = "Texture Streaming Memory"
        '
        'TextureStreamingMemorySelector
        '
        Me.TextureStreamingMemorySelector.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TextureStreamingMemorySelector.FormattingEnabled = True
        Me.TextureStreamingMemorySelector.Items.AddRange(New Object() {"Low Quality", "Medium Quality", "High Quality (Default)"})
        Me.TextureStreamingMemorySelector.Location = New System.Drawing.Point(151, 349)
        Me.TextureStreamingMemorySelector.MaxDropDownItems = 12
        Me.TextureStreamingMemorySelector.Name = "TextureStreamingMemorySelector"
        Me.TextureStreamingMemorySelector.Size = New System.Drawing.Size(121, 21)
        Me.TextureStreamingMemorySelector.TabIndex = 102
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(223, 15)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(41, 13)
        Me.Label90.TabIndex = 101
        Me.Label90.Text = "Default"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(177, 15)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(40, 13)
        Me.Label89.TabIndex = 100
        Me.Label89.Text = "Enable"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckBox39
        '
        Me.CheckBox39.AutoSize = True
        Me.CheckBox39.Checked = True
        Me.CheckBox39.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox39.Enabled = False
        Me.CheckBox39.Location = New System.Drawing.Point(238, 111)
        Me.CheckBox39.Name = "CheckBox39"
        Me.CheckBox39.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox39.TabIndex = 99
        Me.CheckBox39.UseVisualStyleBackColor = True
        '
        'EnableDXTNormal
        '
        Me.EnableDXTNormal.AutoSize = True
        Me.EnableDXTNormal.Location = New System.Drawing.Point(189, 111)
        Me.EnableDXTNormal.Name = "EnableDXTNormal"
        Me.EnableDXTNormal.Size = New System.Drawing.Size(15, 14)
        Me.EnableDXTNormal.TabIndex = 98
        Me.EnableDXTNormal.UseVisualStyleBackColor = True
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(6, 112)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(133, 13)
        Me.Label88.TabIndex = 97
        Me.Label88.Text = "Compress Normal Textures"
        Me.SettingsToolTip.SetToolTip(Me.Label88, "Enables DXT compression of normal mapping textures")
        '
        'CheckBox44
        '
        Me.CheckBox44.AutoSize = True
        Me.CheckBox44.Enabled = False
        Me.CheckBox44.Location = New System.Drawing.Point(238, 91)
        Me.CheckBox44.Name = "CheckBox44"
        Me.CheckBox44.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox44.TabIndex = 96
        Me.CheckBox44.UseVisualStyleBackColor = True
        '
        'CheckBox43
        '
        Me.CheckBox43.AutoSize = True
        Me.CheckBox43.Enabled = False
        Me.CheckBox43.Location = New System.Drawing.Point(238, 71)
        Me.CheckBox43.Name = "CheckBox43"
        Me.CheckBox43.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox43.TabIndex = 95
        Me.CheckBox43.UseVisualStyleBackColor = True
        '
        'EnableDXTOtherVehicle
        '
        Me.EnableDXTOtherVehicle.AutoSize = True
        Me.EnableDXTOtherVehicle.Location = New System.Drawing.Point(189, 91)
        Me.EnableDXTOtherVehicle.Name = "EnableDXTOtherVehicle"
        Me.EnableDXTOtherVehicle.Size = New System.Drawing.Size(15, 14)
        Me.EnableDXTOtherVehicle.TabIndex = 94
        Me.EnableDXTOtherVehicle.UseVisualStyleBackColor = True
        '
        'EnableDXTOtherCharacter
        '
        Me.EnableDXTOtherCharacter.AutoSize = True
        Me.EnableDXTOtherCharacter.Location = New System.Drawing.Point(189, 71)
        Me.EnableDXTOtherCharacter.Name = "EnableDXTOtherCharacter"
        Me.EnableDXTOtherCharacter.Size = New System.Drawing.Size(15, 14)
        Me.EnableDXTOtherCharacter.TabIndex = 93
        Me.EnableDXTOtherCharacter.UseVisualStyleBackColor = True
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(6, 92)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(164, 13)
        Me.Label87.TabIndex = 92
        Me.Label87.Text = "Compress Other Vehicle Textures"
        Me.SettingsToolTip.SetToolTip(Me.Label87, "Enables DXT compression of other vehicle textures")
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(6, 72)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(175, 13)
        Me.Label86.TabIndex = 91
        Me.Label86.Text = "Compress Other Character Textures"
        Me.SettingsToolTip.SetToolTip(Me.Label86, "Enables DXT compression of other player character textures")
        '
        'CheckBox40
        '
        Me.CheckBox40.AutoSize = True
        Me.CheckBox40.Enabled = False
        Me.CheckBox40.Location = New System.Drawing.Point(238, 51)
        Me.CheckBox40.Name = "CheckBox40"
        Me.CheckBox40.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox40.TabIndex = 90
        Me.CheckBox40.UseVisualStyleBackColor = True
        '
        'EnableDXTLocalVehicle
        '
        Me.EnableDXTLocalVehicle.AutoSize = True
        Me.EnableDXTLocalVehicle.Location = New System.Drawing.Point(189, 51)
        Me.EnableDXTLocalVehicle.Name = "EnableDXTLocalVehicle"
        Me.EnableDXTLocalVehicle.Size = New System.Drawing.Size(15, 14)
        Me.EnableDXTLocalVehicle.TabIndex = 89
        Me.EnableDXTLocalVehicle.UseVisualStyleBackColor = True
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(6, 52)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(164, 13)
        Me.Label85.TabIndex = 88
        Me.Label85.Text = "Compress Local Vehicle Textures"
        Me.SettingsToolTip.SetToolTip(Me.Label85, "Enables DXT compression of local vehicle textures")
        '
        'CheckBox38
        '
        Me.CheckBox38.AutoSize = True
        Me.CheckBox38.Enabled = False
        Me.CheckBox38.Location = New System.Drawing.Point(238, 31)
        Me.CheckBox38.Name = "CheckBox38"
        Me.CheckBox38.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox38.TabIndex = 87
        Me.CheckBox38.UseVisualStyleBackColor = True
        '
        'EnableDXTLocalCharacter
        '
        Me.EnableDXTLocalCharacter.AutoSize = True
        Me.EnableDXTLocalCharacter.Location = New System.Drawing.Point(189, 31)
        Me.EnableDXTLocalCharacter.Name = "EnableDXTLocalCharacter"
        Me.EnableDXTLocalCharacter.Size = New System.Drawing.Size(15, 14)
        Me.EnableDXTLocalCharacter.TabIndex = 86
        Me.EnableDXTLocalCharacter.UseVisualStyleBackColor = True
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(6, 32)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(175, 13)
        Me.Label84.TabIndex = 85
        Me.Label84.Text = "Compress Local Character Textures"
        Me.SettingsToolTip.SetToolTip(Me.Label84, "Enables DXT compression of local character textures")
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(6, 330)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(128, 13)
        Me.Label83.TabIndex = 83
        Me.Label83.Text = "Max Memory Cache Entry"
        '
        'MaxMemoryCacheEntrySelector
        '
        Me.MaxMemoryCacheEntrySelector.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MaxMemoryCacheEntrySelector.FormattingEnabled = True
        Me.MaxMemoryCacheEntrySelector.Items.AddRange(New Object() {"Low Quality", "Medium Quality (Default)", "High Quality"})
        Me.MaxMemoryCacheEntrySelector.Location = New System.Drawing.Point(151, 322)
        Me.MaxMemoryCacheEntrySelector.MaxDropDownItems = 12
        Me.MaxMemoryCacheEntrySelector.Name = "MaxMemoryCacheEntrySelector"
        Me.MaxMemoryCacheEntrySelector.Size = New System.Drawing.Size(121, 21)
        Me.MaxMemoryCacheEntrySelector.TabIndex = 82
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(317, 338)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(119, 13)
        Me.Label82.TabIndex = 81
        Me.Label82.Text = "LC Vehicle Cull (Meters)"
        Me.SettingsToolTip.SetToolTip(Me.Label82, "Range when pedestrian vehicles use lowest quality")
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(317, 312)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(124, 13)
        Me.Label81.TabIndex = 80
        Me.Label81.Text = "LC Vehicle LOD (Meters)"
        Me.SettingsToolTip.SetToolTip(Me.Label81, "Range when pedestrian vehicles drop in quality")
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(317, 286)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(112, 13)
        Me.Label80.TabIndex = 79
        Me.Label80.Text = "LC Driver Cull (Meters)"
        Me.SettingsToolTip.SetToolTip(Me.Label80, "Range when pedestrian drivers use lowest quality")
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(317, 260)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(117, 13)
        Me.Label79.TabIndex = 78
        Me.Label79.Text = "LC Driver LOD (Meters)"
        Me.SettingsToolTip.SetToolTip(Me.Label79, "Range when pedestrian drivers drop in quality")
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(317, 208)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(139, 13)
        Me.Label78.TabIndex = 77
        Me.Label78.Text = "LC Pedestrian LOD (Meters)"
        Me.SettingsToolTip.SetToolTip(Me.Label78, "Range when pedestrians drop in quality")
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(317, 234)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(134, 13)
        Me.Label77.TabIndex = 76
        Me.Label77.Text = "LC Pedestrian Cull (Meters)"
        Me.SettingsToolTip.SetToolTip(Me.Label77, "Range when pedestrians use lowest quality")
        '
        'LCVehicleCullDistanceBox
        '
        Me.LCVehicleCullDistanceBox.Location = New System.Drawing.Point(491, 331)
        Me.LCVehicleCullDistanceBox.MaxLength = 4
        Me.LCVehicleCullDistanceBox.Name = "LCVehicleCullDistanceBox"
        Me.LCVehicleCullDistanceBox.Size = New System.Drawing.Size(121, 20)
        Me.LCVehicleCullDistanceBox.TabIndex = 75
        '
        'LCVehicleLODDistanceBox
        '
        Me.LCVehicleLODDistanceBox.Location = New System.Drawing.Point(491, 305)
        Me.LCVehicleLODDistanceBox.MaxLength = 4
        Me.LCVehicleLODDistanceBox.Name = "LCVehicleLODDistanceBox"
        Me.LCVehicleLODDistanceBox.Size = New System.Drawing.Size(121, 20)
        Me.LCVehicleLODDistanceBox.TabIndex = 74
        '
        'DriverCullDistanceBox
        '
        Me.DriverCullDistanceBox.Location = New System.Drawing.Point(491, 279)
        Me.DriverCullDistanceBox.MaxLength = 4
        Me.DriverCullDistanceBox.Name = "DriverCullDistanceBox"
        Me.DriverCullDistanceBox.Size = New System.Drawing.Size(121, 20)
        Me.DriverCullDistanceBox.TabIndex = 73
        '
        'DriverLODDistanceBox
        '
        Me.DriverLODDistanceBox.Location = New System.Drawing.Point(491, 253)
        Me.DriverLODDistanceBox.MaxLength = 4
        Me.DriverLODDistanceBox.Name = "DriverLODDistanceBox"
        Me.DriverLODDistanceBox.Size = New System.Drawing.Size(121, 20)
        Me.DriverLODDistanceBox.TabIndex = 72
        '
        'PedestrianCullDistanceBox
        '
        Me.PedestrianCullDistanceBox.Location = New System.Drawing.Point(491, 227)
        Me.PedestrianCullDistanceBox.MaxLength = 4
        Me.PedestrianCullDistanceBox.Name = "PedestrianCullDistanceBox"
        Me.PedestrianCullDistanceBox.Size = New System.Drawing.Size(121, 20)
        Me.PedestrianCullDistanceBox.TabIndex = 71
        '
        'PedestrianLODDistanceBox
        '
        Me.PedestrianLODDistanceBox.Location = New System.Drawing.Point(491, 201)
        Me.PedestrianLODDistanceBox.MaxLength = 4
        Me.PedestrianLODDistanceBox.Name = "PedestrianLODDistanceBox"
        Me.PedestrianLODDistanceBox.Size = New System.Drawing.Size(121, 20)
        Me.PedestrianLODDistanceBox.TabIndex = 70
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(317, 182)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(103, 13)
        Me.Label76.TabIndex = 69
        Me.Label76.Text = "Vehicle Cull (Meters)"
        Me.SettingsToolTip.SetToolTip(Me.Label76, "Range when player vehicles use lowest quality")
        '
        'VehicleCullDistanceBox
        '
        Me.VehicleCullDistanceBox.Location = New System.Drawing.Point(491, 175)
        Me.VehicleCullDistanceBox.MaxLength = 4
        Me.VehicleCullDistanceBox.Name = "VehicleCullDistanceBox"
        Me.VehicleCullDistanceBox.Size = New System.Drawing.Size(121, 20)
        Me.VehicleCullDistanceBox.TabIndex = 68
        '
        'VehicleLODDistanceBox
        '
        Me.VehicleLODDistanceBox.Location = New System.Drawing.Point(491, 149)
        Me.VehicleLODDistanceBox.MaxLength = 4
        Me.VehicleLODDistanceBox.Name = "VehicleLODDistanceBox"
        Me.VehicleLODDistanceBox.Size = New System.Drawing.Size(121, 20)
        Me.VehicleLODDistanceBox.TabIndex = 67
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(317, 156)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(108, 13)
        Me.Label75.TabIndex = 66
        Me.Label75.Text = "Vehicle LOD (Meters)"
        Me.SettingsToolTip.SetToolTip(Me.Label75, "Range when player vehicles drop in quality")
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(317, 130)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(111, 13)
        Me.Label74.TabIndex = 65
        Me.Label74.Text = "Player LOD 2 (Meters)"
        Me.SettingsToolTip.SetToolTip(Me.Label74, "Range when characters use lowest quality")
        '
        'CharacterLODDistance2Box
        '
        Me.CharacterLODDistance2Box.Location = New System.Drawing.Point(491, 123)
        Me.CharacterLODDistance2Box.MaxLength = 4
        Me.CharacterLODDistance2Box.Name = "CharacterLODDistance2Box"
        Me.CharacterLODDistance2Box.Size = New System.Drawing.Size(121, 20)
        Me.CharacterLODDistance2Box.TabIndex = 64
        '
        'CharacterLODDistance1Box
        '
        Me.CharacterLODDistance1Box.Location = New System.Drawing.Point(491, 97)
        Me.CharacterLODDistance1Box.MaxLength = 4
        Me.CharacterLODDistance1Box.Name = "CharacterLODDistance1Box"
        Me.CharacterLODDistance1Box.Size = New System.Drawing.Size(121, 20)
        Me.CharacterLODDistance1Box.TabIndex = 63
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(317, 104)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(111, 13)
        Me.Label73.TabIndex = 62
        Me.Label73.Text = "Player LOD 1 (Meters)"
        Me.SettingsToolTip.SetToolTip(Me.Label73, "Range when characters drop in quality")
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(6, 276)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(107, 13)
        Me.Label72.TabIndex = 61
        Me.Label72.Text = "Shadow Filter Radius"
        '
        'ShadowFilterRadiusSelector
        '
        Me.ShadowFilterRadiusSelector.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ShadowFilterRadiusSelector.FormattingEnabled = True
        Me.ShadowFilterRadiusSelector.Items.AddRange(New Object() {"Low Quality (Default)", "High Quality"})
        Me.ShadowFilterRadiusSelector.Location = New System.Drawing.Point(151, 268)
        Me.ShadowFilterRadiusSelector.MaxDropDownItems = 12
        Me.ShadowFilterRadiusSelector.Name = "ShadowFilterRadiusSelector"
        Me.ShadowFilterRadiusSelector.Size = New System.Drawing.Size(121, 21)
        Me.ShadowFilterRadiusSelector.TabIndex = 60
        '
        'ShadowDepthBiasSelector
        '
        Me.ShadowDepthBiasSelector.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ShadowDepthBiasSelector.FormattingEnabled = True
        Me.ShadowDepthBiasSelector.Items.AddRange(New Object() {"Low Quality (Default)", "Medium Quality", "High Quality"})
        Me.ShadowDepthBiasSelector.Location = New System.Drawing.Point(151, 295)
        Me.ShadowDepthBiasSelector.MaxDropDownItems = 12
        Me.ShadowDepthBiasSelector.Name = "ShadowDepthBiasSelector"
        Me.ShadowDepthBiasSelector.Size = New System.Drawing.Size(121, 21)
        Me.ShadowDepthBiasSelector.TabIndex = 59
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(6, 303)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(101, 13)
        Me.Label71.TabIndex = 58
        Me.Label71.Text = "Shadow Depth Bias"
        '
        'FoliageDrawRadiusSelector
        '
        Me.FoliageDrawRadiusSelector.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FoliageDrawRadiusSelector.FormattingEnabled = True
        Me.FoliageDrawRadiusSelector.Items.AddRange(New Object() {"Low Quality (Default)", "High Quality"})
        Me.FoliageDrawRadiusSelector.Location = New System.Drawing.Point(151, 241)
        Me.FoliageDrawRadiusSelector.MaxDropDownItems = 12
        Me.FoliageDrawRadiusSelector.Name = "FoliageDrawRadiusSelector"
        Me.FoliageDrawRadiusSelector.Size = New System.Drawing.Size(121, 21)
        Me.FoliageDrawRadiusSelector.TabIndex = 57
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(6, 249)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(105, 13)
        Me.Label70.TabIndex = 56
        Me.Label70.Text = "Foliage Draw Radius"
        '
        'ParticleSpaceAreaSelector
        '
        Me.ParticleSpaceAreaSelector.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ParticleSpaceAreaSelector.FormattingEnabled = True
        Me.ParticleSpaceAreaSelector.Items.AddRange(New Object() {"None", "5", "50", "500", "5000", "50000", "500000 (Default)", "Infinite"})
        Me.ParticleSpaceAreaSelector.Location = New System.Drawing.Point(151, 214)
        Me.ParticleSpaceAreaSelector.MaxDropDownItems = 12
        Me.ParticleSpaceAreaSelector.Name = "ParticleSpaceAreaSelector"
        Me.ParticleSpaceAreaSelector.Size = New System.Drawing.Size(121, 21)
        Me.ParticleSpaceAreaSelector.TabIndex = 55
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(6, 222)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(101, 13)
        Me.Label69.TabIndex = 54
        Me.Label69.Text = "Particle Space Area"
        Me.SettingsToolTip.SetToolTip(Me.Label69, "Max number of particles in a given area")
        '
        'SunRenderQualitySelector
        '
        Me.SunRenderQualitySelector.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SunRenderQualitySelector.FormattingEnabled = True
        Me.SunRenderQualitySelector.Items.AddRange(New Object() {"Low Quality (Default)", "Medium Quality", "High Quality"})
        Me.SunRenderQualitySelector.Location = New System.Drawing.Point(151, 187)
        Me.SunRenderQualitySelector.MaxDropDownItems = 12
        Me.SunRenderQualitySelector.Name = "SunRenderQualitySelector"
        Me.SunRenderQualitySelector.Size = New System.Drawing.Size(121, 21)
        Me.SunRenderQualitySelector.TabIndex = 53
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(6, 195)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(99, 13)
        Me.Label68.TabIndex = 52
        Me.Label68.Text = "Sun Render Quality"
        '
        'MaxDynamicShadowsBox
        '
        Me.MaxDynamicShadowsBox.Location = New System.Drawing.Point(491, 45)
        Me.MaxDynamicShadowsBox.MaxLength = 2
        Me.MaxDynamicShadowsBox.Name = "MaxDynamicShadowsBox"
        Me.MaxDynamicShadowsBox.Size = New System.Drawing.Size(121, 20)
        Me.MaxDynamicShadowsBox.TabIndex = 51
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(317, 52)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(118, 13)
        Me.Label67.TabIndex = 50
        Me.Label67.Text = "Max Dynamic Shadows"
        '
        'ShadowFadeDistanceBox
        '
        Me.ShadowFadeDistanceBox.Location = New System.Drawing.Point(491, 71)
        Me.ShadowFadeDistanceBox.MaxLength = 3
        Me.ShadowFadeDistanceBox.Name = "ShadowFadeDistanceBox"
        Me.ShadowFadeDistanceBox.Size = New System.Drawing.Size(121, 20)
        Me.ShadowFadeDistanceBox.TabIndex = 49
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(317, 78)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(114, 13)
        Me.Label66.TabIndex = 48
        Me.Label66.Text = "Shadow Fade (Meters)"
        '
        'ShadowQualityBiasSelector
        '
        Me.ShadowQualityBiasSelector.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ShadowQualityBiasSelector.FormattingEnabled = True
        Me.ShadowQualityBiasSelector.Items.AddRange(New Object() {"Low Quality (Default)", "High Quality"})
        Me.ShadowQualityBiasSelector.Location = New System.Drawing.Point(151, 160)
        Me.ShadowQualityBiasSelector.MaxDropDownItems = 12
        Me.ShadowQualityBiasSelector.Name = "ShadowQualityBiasSelector"
        Me.ShadowQualityBiasSelector.Size = New System.Drawing.Size(121, 21)
        Me.ShadowQualityBiasSelector.TabIndex = 47
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(6, 168)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(129, 13)
        Me.Label65.TabIndex = 46
        Me.Label65.Text = "Shadow Filter Quality Bias"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(6, 141)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(90, 13)
        Me.Label64.TabIndex = 45
        Me.Label64.Text = "Particle LOD Bias"
        '
        'ParticleLODBiasSelector
        '
        Me.ParticleLODBiasSelector.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ParticleLODBiasSelector.FormattingEnabled = True
        Me.ParticleLODBiasSelector.Items.AddRange(New Object() {"Low Quality (Default)", "High Quality"})
        Me.ParticleLODBiasSelector.Location = New System.Drawing.Point(151, 133)
        Me.ParticleLODBiasSelector.MaxDropDownItems = 12
        Me.ParticleLODBiasSelector.Name = "ParticleLODBiasSelector"
        Me.ParticleLODBiasSelector.Size = New System.Drawing.Size(121, 21)
        Me.ParticleLODBiasSelector.TabIndex = 44
        '
        'SettingsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(649, 533)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.CancelBtn)
        Me.Controls.Add(Me.SaveBtn)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SettingsForm"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Advanced APB Settings"
        Me.TopMost = True
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
