' Fills the settings window's controls from the application's stored settings when the form loads,
' so the user sees the saved choices before changing them. The single Load handler reads each
' My.Settings property and writes it into one control: on/off settings go into check boxes'
' Checked, and the rest into the Text of dropdowns and text boxes. Nothing is written back to the
' settings here, so this code only reads them. Each control is tied to one named setting, so
' adding an option means adding a setting, a control and a line in this handler.
Partial Public Class SettingsForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on the form's Load event, which fires before the window is first shown, so every
    ''' control holds its stored value before the user can interact with it.
    ''' </summary>
    Private Sub SettingsForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Dropdowns are restored by Text rather than by index, so a saved value selects an item
        ' only when it matches that item's text. Rewording an item separates it from values
        ' already saved. Resolution's default matches no item, so a pick left from a cancelled
        ' visit is cleared first.
        ResolutionSelector.SelectedIndex = -1
        ResolutionSelector.Text = My.Settings.ResolutionSetting
        ' Assignments run top to bottom, and each Checked or Text change raises that control's
        ' change event when the value differs. A handler fired here therefore sees controls above
        ' already loaded, while controls below still hold their designer or previous values.
        EnableStaticDecals.Checked = My.Settings.StaticDecalsSetting
        EnableDynamicDecals.Checked = My.Settings.DynamicDecalsSetting
        ' The property is LevelParticleSettings, plural unlike its neighbours. The name used here
        ' must match the generated settings property exactly, or the project will not compile.
        EnableLevelParticles.Checked = My.Settings.LevelParticleSettings
        EnableDynamicLights.Checked = My.Settings.DynamicLightsSetting
        EnableDynamicShadows.Checked = My.Settings.DynamicShadowsSetting
        EnableBlobShadows.Checked = My.Settings.BlobShadowsSetting
        EnableLEShadows.Checked = My.Settings.LEShadowsSetting
        EnableCDLights.Checked = My.Settings.CDLightsSetting
        EnableDirectionalLightmaps.Checked = My.Settings.DirectionalLightmapsSetting
        EnableMotionBlur.Checked = My.Settings.MotionBlurSetting
        EnableDepthOfField.Checked = My.Settings.DepthOfFieldSetting
        EnableAmbientOcclusion.Checked = My.Settings.AOSetting
        EnableBloom.Checked = My.Settings.BloomSetting
        EnableQualityBloom.Checked = My.Settings.QualityBloomSetting
        EnableDistortion.Checked = My.Settings.DistortionSetting
        EnableDPDistortion.Checked = My.Settings.DPDistortionSetting
        EnableSTLeaves.Checked = My.Settings.STLeavesSetting
        EnableSTFronds.Checked = My.Settings.STFrondsSetting
        EnableStreamTextures.Checked = My.Settings.StreamTexturesSetting
        EnableLensFlares.Checked = My.Settings.LensFlaresSetting
        EnableFogVolumes.Checked = My.Settings.FogVolumesSetting
        EnableFPRTargets.Checked = My.Settings.FPRTargetsSetting
        EnableTrilinear.Checked = My.Settings.TrilinearSetting
        EnableThreadLag.Checked = My.Settings.ThreadLagSetting
        EnableVsync.Checked = My.Settings.VsyncSetting
        EnableUpscaleSP.Checked = My.Settings.UpscaleSPSetting
        EnableFullscreen.Checked = My.Settings.FullscreenSetting
        EnableEyelashes.Checked = My.Settings.RenderEyelashesSetting
        EnableHighPolyChars.Checked = My.Settings.HighPolyCharsSetting
        EnableSmoothFrameRate.Checked = My.Settings.SmoothFrameRateSetting
        ' Unlike ResolutionSelector, these selectors are not reset to index -1 before their Text
        ' is set.
        UnknownSelector.Text = My.Settings.UnknownSetting
        EnvironmentSelector.Text = My.Settings.EnvironmentSetting
        PropSelector.Text = My.Settings.PropSetting
        CharacterSelector.Text = My.Settings.CharacterSetting
        VehicleSelector.Text = My.Settings.VehicleSetting
        PedestrianSelector.Text = My.Settings.PedestrianSetting
        CityVehicleSelector.Text = My.Settings.CityVehicleSetting
        PickupSelector.Text = My.Settings.PickupSetting
        PrimitiveSelector.Text = My.Settings.PrimitiveSetting
        UISelector.Text = My.Settings.UISetting
        VFXSelector.Text = My.Settings.VFXSetting
        LSMSelector.Text = My.Settings.LSMSetting
        RenderTargetSelector.Text = My.Settings.RenderTargetSetting
        SignageSelector.Text = My.Settings.SignageSetting
        PlayerGraffitiSelector.Text = My.Settings.PlayerGraffitiSetting
        PlayerStatueSelector.Text = My.Settings.PlayerStatueSetting
        CharacterSharedSelector.Text = My.Settings.CharacterSharedSetting
        VehicleSharedSelector.Text = My.Settings.VehicleSharedSetting
        ContactSelector.Text = My.Settings.ContactSetting
        EnableVSMShadows.Checked = My.Settings.VSMShadowsSetting
        EnablePCFShadows.Checked = My.Settings.PCFShadowsSetting
        EnableBetterShadows.Checked = My.Settings.BetterShadowsSetting
        EnableForegroundShadows.Checked = My.Settings.ForegroundShadowsSetting
        EnableLQHealthHUD.Checked = My.Settings.LQHealthHUDSetting
        EnableSimpleVehicleMaterials.Checked = My.Settings.SimpleVehicleMaterialsSetting
        CharacterDNMSelector.Text = My.Settings.CharacterDNMSetting
        PlayerVehicleSelector.Text = My.Settings.PlayerVehicleSetting
        ShadowResolutionSelector.Text = My.Settings.ShadowResolutionSetting
        ParticleLODBiasSelector.Text = My.Settings.ParticleLODBiasSetting
        ShadowQualityBiasSelector.Text = My.Settings.ShadowQualityBiasSetting
        ' Distances and counts are copied into text boxes as text, with no parsing, range or
        ' format check on load, so whatever is stored is shown as it is.
        ShadowFadeDistanceBox.Text = My.Settings.ShadowFadeDistanceSetting
        MaxDynamicShadowsBox.Text = My.Settings.MaxDynamicShadowsSetting
        SunRenderQualitySelector.Text = My.Settings.SunRenderQualitySetting
        ' The settings property is spelled ParticleSpaceAreaSeting. This reference must change
        ' with it if that entry is ever renamed.
        ParticleSpaceAreaSelector.Text = My.Settings.ParticleSpaceAreaSeting
        FoliageDrawRadiusSelector.Text = My.Settings.FoliageDrawRadiusSetting
        ShadowFilterRadiusSelector.Text = My.Settings.ShadowFilterRadiusSetting
        ShadowDepthBiasSelector.Text = My.Settings.ShadowDepthBiasSetting
        ' LOD and cull distances come in pairs for each object class, and each value is copied on
        ' its own. Any relation between the two values of a pair is whatever was last saved.
        CharacterLODDistance1Box.Text = My.Settings.CharacterLODDistance1Setting
        CharacterLODDistance2Box.Text = My.Settings.CharacterLODDistance2Setting
        VehicleLODDistanceBox.Text = My.Settings.VehicleLODDistanceSetting
        VehicleCullDistanceBox.Text = My.Settings.VehicleCullDistanceSetting
        PedestrianLODDistanceBox.Text = My.Settings.PedestrianLODDistanceSetting
        PedestrianCullDistanceBox.Text = My.Settings.PedestrianCullDistanceSetting
        DriverLODDistanceBox.Text = My.Settings.DriverLODDistanceSetting
        DriverCullDistanceBox.Text = My.Settings.DriverCullDistanceSetting
        LCVehicleLODDistanceBox.Text = My.Settings.LCVehicleLODDistanceSetting
        LCVehicleCullDistanceBox.Text = My.Settings.LCVehicleCullDistanceSetting
        MaxMemoryCacheEntrySelector.Text = My.Settings.MaxMemoryCacheEntrySetting
        ' These DXT flags are restored straight from their settings, like the other check boxes,
        ' with no dependency between them applied here.
        EnableDXTLocalCharacter.Checked = My.Settings.DXTLocalCharacterSetting
        EnableDXTLocalVehicle.Checked = My.Settings.DXTLocalVehicleSetting
        EnableDXTOtherCharacter.Checked = My.Settings.DXTOtherCharacterSetting
        EnableDXTOtherVehicle.Checked = My.Settings.DXTOtherVehicleSetting
        EnableDXTNormal.Checked = My.Settings.DXTNormalSetting
        TextureStreamingMemorySelector.Text = My.Settings.TextureStreamingMemorySetting
        TexturePoolMemorySelector.Text = My.Settings.TexturePoolMemorySetting
        MeshStreamingMemorySelector.Text = My.Settings.MeshStreamingMemorySetting
        ' TextureCreationPerFrameBox is the last control filled, so any change event it raises
        ' runs with every other control already loaded.
        TextureCreationPerFrameBox.Text = My.Settings.TextureCreationPerFrameSetting
    End Sub
End Class
