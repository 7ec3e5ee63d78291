Partial Public Class SettingsForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The mirror of SettingsForm_Load: writes every control back into the setting it was loaded from.
    ''' </summary>
    Private Sub SaveBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveBtn.Click
        ' Each control is written back under the same property that SettingsForm_Load reads for
        ' it, in the same order. A control left out of this list keeps its old saved value, and
        ' its edits are lost on Save. Dropdowns are saved by their shown Text, not by index,
        ' because Load restores them by Text. If no resolution was ever picked, Load leaves this
        ' empty, so an empty string is saved.
        My.Settings.ResolutionSetting = ResolutionSelector.Text
        ' Checkboxes store their Boolean state directly. No option here turns another on or off,
        ' so each saved flag is only what its own box shows.
        My.Settings.StaticDecalsSetting = EnableStaticDecals.Checked
        My.Settings.DynamicDecalsSetting = EnableDynamicDecals.Checked
        ' The property name ends in "Settings" rather than "Setting". SettingsForm_Load reads the
        ' same spelling, so renaming it means changing both places together.
        My.Settings.LevelParticleSettings = EnableLevelParticles.Checked
        My.Settings.DynamicLightsSetting = EnableDynamicLights.Checked
        My.Settings.DynamicShadowsSetting = EnableDynamicShadows.Checked
        My.Settings.BlobShadowsSetting = EnableBlobShadows.Checked
        My.Settings.LEShadowsSetting = EnableLEShadows.Checked
        My.Settings.CDLightsSetting = EnableCDLights.Checked
        My.Settings.DirectionalLightmapsSetting = EnableDirectionalLightmaps.Checked
        My.Settings.MotionBlurSetting = EnableMotionBlur.Checked
        My.Settings.DepthOfFieldSetting = EnableDepthOfField.Checked
        My.Settings.AOSetting = EnableAmbientOcclusion.Checked
        My.Settings.BloomSetting = EnableBloom.Checked
        My.Settings.QualityBloomSetting = EnableQualityBloom.Checked
        My.Settings.DistortionSetting = EnableDistortion.Checked
        My.Settings.DPDistortionSetting = EnableDPDistortion.Checked
        My.Settings.STLeavesSetting = EnableSTLeaves.Checked
        My.Settings.STFrondsSetting = EnableSTFronds.Checked
        My.Settings.StreamTexturesSetting = EnableStreamTextures.Checked
        My.Settings.LensFlaresSetting = EnableLensFlares.Checked
        My.Settings.FogVolumesSetting = EnableFogVolumes.Checked
        My.Settings.FPRTargetsSetting = EnableFPRTargets.Checked
        My.Settings.TrilinearSetting = EnableTrilinear.Checked
        My.Settings.ThreadLagSetting = EnableThreadLag.Checked
        My.Settings.VsyncSetting = EnableVsync.Checked
        My.Settings.UpscaleSPSetting = EnableUpscaleSP.Checked
        My.Settings.FullscreenSetting = EnableFullscreen.Checked
        My.Settings.RenderEyelashesSetting = EnableEyelashes.Checked
        My.Settings.HighPolyCharsSetting = EnableHighPolyChars.Checked
        My.Settings.SmoothFrameRateSetting = EnableSmoothFrameRate.Checked
        ' Each selector's Text is saved as typed or picked, with no check that it matches one of
        ' the dropdown's items. Load then shows such a value as text without selecting any item.
        My.Settings.UnknownSetting = UnknownSelector.Text
        My.Settings.EnvironmentSetting = EnvironmentSelector.Text
        My.Settings.PropSetting = PropSelector.Text
        My.Settings.CharacterSetting = CharacterSelector.Text
        My.Settings.VehicleSetting = VehicleSelector.Text
        My.Settings.PedestrianSetting = PedestrianSelector.Text
        My.Settings.CityVehicleSetting = CityVehicleSelector.Text
        My.Settings.PickupSetting = PickupSelector.Text
        My.Settings.PrimitiveSetting = PrimitiveSelector.Text
        My.Settings.UISetting = UISelector.Text
        My.Settings.VFXSetting = VFXSelector.Text
        My.Settings.LSMSetting = LSMSelector.Text
        My.Settings.RenderTargetSetting = RenderTargetSelector.Text
        My.Settings.SignageSetting = SignageSelector.Text
        My.Settings.PlayerGraffitiSetting = PlayerGraffitiSelector.Text
        My.Settings.PlayerStatueSetting = PlayerStatueSelector.Text
        My.Settings.CharacterSharedSetting = CharacterSharedSelector.Text
        My.Settings.VehicleSharedSetting = VehicleSharedSelector.Text
        My.Settings.ContactSetting = ContactSelector.Text
        My.Settings.VSMShadowsSetting = EnableVSMShadows.Checked
        My.Settings.PCFShadowsSetting = EnablePCFShadows.Checked
        My.Settings.BetterShadowsSetting = EnableBetterShadows.Checked
        My.Settings.ForegroundShadowsSetting = EnableForegroundShadows.Checked
        My.Settings.LQHealthHUDSetting = EnableLQHealthHUD.Checked
        My.Settings.SimpleVehicleMaterialsSetting = EnableSimpleVehicleMaterials.Checked
        My.Settings.CharacterDNMSetting = CharacterDNMSelector.Text
        My.Settings.PlayerVehicleSetting = PlayerVehicleSelector.Text
        My.Settings.ShadowResolutionSetting = ShadowResolutionSelector.Text
        My.Settings.ParticleLODBiasSetting = ParticleLODBiasSelector.Text
        My.Settings.ShadowQualityBiasSetting = ShadowQualityBiasSelector.Text
        ' Text boxes are saved as raw strings with no number or range check. For example, "75" is
        ' stored as "75", and an empty or non-numeric entry is stored unchanged and shown again on
        ' the next load.
        My.Settings.ShadowFadeDistanceSetting = ShadowFadeDistanceBox.Text
        My.Settings.MaxDynamicShadowsSetting = MaxDynamicShadowsBox.Text
        My.Settings.SunRenderQualitySetting = SunRenderQualitySelector.Text
        ' The property is spelled "ParticleSpaceAreaSeting", with a single "t". SettingsForm_Load
        ' reads this same name, so the two must change together.
        My.Settings.ParticleSpaceAreaSeting = ParticleSpaceAreaSelector.Text
        My.Settings.FoliageDrawRadiusSetting = FoliageDrawRadiusSelector.Text
        My.Settings.ShadowFilterRadiusSetting = ShadowFilterRadiusSelector.Text
        My.Settings.ShadowDepthBiasSetting = ShadowDepthBiasSelector.Text
        My.Settings.CharacterLODDistance1Setting = CharacterLODDistance1Box.Text
        My.Settings.CharacterLODDistance2Setting = CharacterLODDistance2Box.Text
        My.Settings.VehicleLODDistanceSetting = VehicleLODDistanceBox.Text
        My.Settings.VehicleCullDistanceSetting = VehicleCullDistanceBox.Text
        My.Settings.PedestrianLODDistanceSetting = PedestrianLODDistanceBox.Text
        My.Settings.PedestrianCullDistanceSetting = PedestrianCullDistanceBox.Text
        My.Settings.DriverLODDistanceSetting = DriverLODDistanceBox.Text
        My.Settings.DriverCullDistanceSetting = DriverCullDistanceBox.Text
        My.Settings.LCVehicleLODDistanceSetting = LCVehicleLODDistanceBox.Text
        My.Settings.LCVehicleCullDistanceSetting = LCVehicleCullDistanceBox.Text
        My.Settings.MaxMemoryCacheEntrySetting = MaxMemoryCacheEntrySelector.Text
        My.Settings.DXTLocalCharacterSetting = EnableDXTLocalCharacter.Checked
        My.Settings.DXTLocalVehicleSetting = EnableDXTLocalVehicle.Checked
        My.Settings.DXTOtherCharacterSetting = EnableDXTOtherCharacter.Checked
        My.Settings.DXTOtherVehicleSetting = EnableDXTOtherVehicle.Checked
        My.Settings.DXTNormalSetting = EnableDXTNormal.Checked
        My.Settings.TextureStreamingMemorySetting = TextureStreamingMemorySelector.Text
        My.Settings.TexturePoolMemorySetting = TexturePoolMemorySelector.Text
        My.Settings.MeshStreamingMemorySetting = MeshStreamingMemorySelector.Text
        My.Settings.TextureCreationPerFrameSetting = TextureCreationPerFrameBox.Text
        ' Until this call, the values above live only in the in-memory My.Settings. A Reload
        ' before Save would discard them. Save persists them all at once, so they are there on the
        ' next run and for the next Load.
        My.Settings.Save()
        ' The form closes only after Save returns. If Save throws, the dialog stays open with the
        ' user's edits still in its controls.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Cancel writes nothing to My.Settings. Edits exist only in the controls, and
    ''' SettingsForm_Load overwrites them from the saved values when the dialog loads again.
    ''' </summary>
    Private Sub CancelBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelBtn.Click
        Me.Close()
    End Sub
End Class
