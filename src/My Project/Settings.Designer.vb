Namespace My

    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ResolutionSetting() As String
            Get
                Return CType(Me("ResolutionSetting"), String)
            End Get
            Set(ByVal value As String)
                Me("ResolutionSetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property StaticDecalsSetting() As Boolean
            Get
                Return CType(Me("StaticDecalsSetting"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("StaticDecalsSetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property DynamicDecalsSetting() As Boolean
            Get
                Return CType(Me("DynamicDecalsSetting"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("DynamicDecalsSetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property LevelParticleSettings() As Boolean
            Get
                Return CType(Me("LevelParticleSettings"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("LevelParticleSettings") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property DynamicLightsSetting() As Boolean
            Get
                Return CType(Me("DynamicLightsSetting"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("DynamicLightsSetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property DynamicShadowsSetting() As Boolean
            Get
                Return CType(Me("DynamicShadowsSetting"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("DynamicShadowsSetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property BlobShadowsSetting() As Boolean
            Get
                Return CType(Me("BlobShadowsSetting"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("BlobShadowsSetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property LEShadowsSetting() As Boolean
            Get
                Return CType(Me("LEShadowsSetting"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("LEShadowsSetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property CDLightsSetting() As Boolean
            Get
                Return CType(Me("CDLightsSetting"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("CDLightsSetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property DirectionalLightmapsSetting() As Boolean
            Get
                Return CType(Me("DirectionalLightmapsSetting"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("DirectionalLightmapsSetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property MotionBlurSetting() As Boolean
            Get
                Return CType(Me("MotionBlurSetting"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("MotionBlurSetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property DepthOfFieldSetting() As Boolean
            Get
                Return CType(Me("DepthOfFieldSetting"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("DepthOfFieldSetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property AOSetting() As Boolean
            Get
                Return CType(Me("AOSetting"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("AOSetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property BloomSetting() As Boolean
            Get
                Return CType(Me("BloomSetting"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("BloomSetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property QualityBloomSetting() As Boolean
            Get
                Return CType(Me("QualityBloomSetting"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("QualityBloomSetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property DistortionSetting() As Boolean
            Get
                Return CType(Me("DistortionSetting"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("DistortionSetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property DPDistortionSetting() As Boolean
            Get
                Return CType(Me("DPDistortionSetting"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("DPDistortionSetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property STLeavesSetting() As Boolean
            Get
                Return CType(Me("STLeavesSetting"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("STLeavesSetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property STFrondsSetting() As Boolean
            Get
                Return CType(Me("STFrondsSetting"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("STFrondsSetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property StreamTexturesSetting() As Boolean
            Get
                Return CType(Me("StreamTexturesSetting"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("StreamTexturesSetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property LensFlaresSetting() As Boolean
            Get
                Return CType(Me("LensFlaresSetting"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("LensFlaresSetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property FogVolumesSetting() As Boolean
            Get
                Return CType(Me("FogVolumesSetting"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("FogVolumesSetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property FPRTargetsSetting() As Boolean
            Get
                Return CType(Me("FPRTargetsSetting"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("FPRTargetsSetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property TrilinearSetting() As Boolean
            Get
                Return CType(Me("TrilinearSetting"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("TrilinearSetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property ThreadLagSetting() As Boolean
            Get
                Return CType(Me("ThreadLagSetting"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("ThreadLagSetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property VsyncSetting() As Boolean
            Get
                Return CType(Me("VsyncSetting"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("VsyncSetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property UpscaleSPSetting() As Boolean
            Get
                Return CType(Me("UpscaleSPSetting"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("UpscaleSPSetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property FullscreenSetting() As Boolean
            Get
                Return CType(Me("FullscreenSetting"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("FullscreenSetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property RenderEyelashesSetting() As Boolean
            Get
                Return CType(Me("RenderEyelashesSetting"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("RenderEyelashesSetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property HighPolyCharsSetting() As Boolean
            Get
                Return CType(Me("HighPolyCharsSetting"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("HighPolyCharsSetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property SmoothFrameRateSetting() As Boolean
            Get
                Return CType(Me("SmoothFrameRateSetting"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("SmoothFrameRateSetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("32 (Default)")> _
        Public Property UnknownSetting() As String
            Get
                Return CType(Me("UnknownSetting"), String)
            End Get
            Set(ByVal value As String)
                Me("UnknownSetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("4096 (Default)")> _
        Public Property EnvironmentSetting() As String
            Get
                Return CType(Me("EnvironmentSetting"), String)
            End Get
            Set(ByVal value As String)
                Me("EnvironmentSetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("4096 (Default)")> _
        Public Property PropSetting() As String
            Get
                Return CType(Me("PropSetting"), String)
            End Get
            Set(ByVal value As String)
                Me("PropSetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("4096 (Default)")> _
        Public Property CharacterSetting() As String
            Get
                Return CType(Me("CharacterSetting"), String)
            End Get
            Set(ByVal value As String)
                Me("CharacterSetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("4096 (Default)")> _
        Public Property VehicleSetting() As String
            Get
                Return CType(Me("VehicleSetting"), String)
            End Get
            Set(ByVal value As String)
                Me("VehicleSetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("512 (Default)")> _
        Public Property PedestrianSetting() As String
            Get
                Return CType(Me("PedestrianSetting"), String)
            End Get
            Set(ByVal value As String)
                Me("PedestrianSetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("4096 (Default)")> _
        Public Property CityVehicleSetting() As String
            Get
                Return CType(Me("CityVehicleSetting"), String)
            End Get
            Set(ByVal value As String)
                Me("CityVehicleSetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("4096 (Default)")> _
        Public Property PickupSetting() As String
            Get
                Return CType(Me("PickupSetting"), String)
            End Get
            Set(ByVal value As String)
                Me("PickupSetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("4096 (Default)")> _
        Public Property PrimitiveSetting() As String
            Get
                Return CType(Me("PrimitiveSetting"), String)
            End Get
            Set(ByVal value As String)
                Me("PrimitiveSetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("4096 (Default)")> _
        Public Property UISetting() As String
            Get
                Return CType(Me("UISetting"), String)
            End Get
            Set(ByVal value As String)
                Me("UISetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("128 (Default)")> _
        Public Property VFXSetting() As String
            Get
                Return CType(Me("VFXSetting"), String)
            End Get
            Set(ByVal value As String)
                Me("VFXSetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("4096 (Default)")> _
        Public Property LSMSetting() As String
            Get
                Return CType(Me("LSMSetting"), String)
            End Get
            Set(ByVal value As String)
                Me("LSMSetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("4096 (Default)")> _
        Public Property RenderTargetSetting() As String
            Get
                Return CType(Me("RenderTargetSetting"), String)
            End Get
            Set(ByVal value As String)
                Me("RenderTargetSetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("4096 (Default)")> _
        Public Property SignageSetting() As String
            Get
                Return CType(Me("SignageSetting"), String)
            End Get
            Set(ByVal value As String)
                Me("SignageSetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("4096 (Default)")> _
        Public Property PlayerGraffitiSetting() As String
            Get
                Return CType(Me("PlayerGraffitiSetting"), String)
            End Get
            Set(ByVal value As String)
                Me("PlayerGraffitiSetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("4096 (Default)")> _
        Public Property PlayerStatueSetting() As String
            Get
                Return CType(Me("PlayerStatueSetting"), String)
            End Get
            Set(ByVal value As String)
                Me("PlayerStatueSetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("4096 (Default)")> _
        Public Property CharacterSharedSetting() As String
            Get
                Return CType(Me("CharacterSharedSetting"), String)
            End Get
            Set(ByVal value As String)
                Me("CharacterSharedSetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("4096 (Default)")> _
        Public Property VehicleSharedSetting() As String
            Get
                Return CType(Me("VehicleSharedSetting"), String)
            End Get
            Set(ByVal value As String)
                Me("VehicleSharedSetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("4096 (Default)")> _
        Public Property ContactSetting() As String
            Get
                Return CType(Me("ContactSetting"), String)
            End Get
            Set(ByVal value As String)
                Me("ContactSetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property VSMShadowsSetting() As Boolean
            Get
                Return CType(Me("VSMShadowsSetting"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("VSMShadowsSetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property PCFShadowsSetting() As Boolean
            Get
                Return CType(Me("PCFShadowsSetting"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("PCFShadowsSetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property BetterShadowsSetting() As Boolean
            Get
                Return CType(Me("BetterShadowsSetting"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("BetterShadowsSetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property ForegroundShadowsSetting() As Boolean
            Get
                Return CType(Me("ForegroundShadowsSetting"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("ForegroundShadowsSetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property LQHealthHUDSetting() As Boolean
            Get
                Return CType(Me("LQHealthHUDSetting"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("LQHealthHUDSetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property SimpleVehicleMaterialsSetting() As Boolean
            Get
                Return CType(Me("SimpleVehicleMaterialsSetting"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("SimpleVehicleMaterialsSetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("1024 (Default)")> _
        Public Property CharacterDNMSetting() As String
            Get
                Return CType(Me("CharacterDNMSetting"), String)
            End Get
            Set(ByVal value As String)
                Me("CharacterDNMSetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("High Quality (Default)")> _
        Public Property PlayerVehicleSetting() As String
            Get
                Return CType(Me("PlayerVehicleSetting"), String)
            End Get
            Set(ByVal value As String)
                Me("PlayerVehicleSetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Low Quality (Default)")> _
        Public Property ShadowResolutionSetting() As String
            Get
                Return CType(Me("ShadowResolutionSetting"), String)
            End Get
            Set(ByVal value As String)
                Me("ShadowResolutionSetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Low Quality (Default)")> _
        Public Property ParticleLODBiasSetting() As String
            Get
                Return CType(Me("ParticleLODBiasSetting"), String)
            End Get
            Set(ByVal value As String)
                Me("ParticleLODBiasSetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Low Quality (Default)")> _
        Public Property ShadowQualityBiasSetting() As String
            Get
                Return CType(Me("ShadowQualityBiasSetting"), String)
            End Get
            Set(ByVal value As String)
                Me("ShadowQualityBiasSetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ShadowFadeDistanceSetting() As String
            Get
                Return CType(Me("ShadowFadeDistanceSetting"), String)
            End Get
            Set(ByVal value As String)
                Me("ShadowFadeDistanceSetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property MaxDynamicShadowsSetting() As String
            Get
                Return CType(Me("MaxDynamicShadowsSetting"), String)
            End Get
            Set(ByVal value As String)
                Me("MaxDynamicShadowsSetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Low Quality (Default)")> _
        Public Property SunRenderQualitySetting() As String
            Get
                Return CType(Me("SunRenderQualitySetting"), String)
            End Get
            Set(ByVal value As String)
                Me("SunRenderQualitySetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("500000 (Default)")> _
        Public Property ParticleSpaceAreaSeting() As String
            Get
                Return CType(Me("ParticleSpaceAreaSeting"), String)
            End Get
            Set(ByVal value As String)
                Me("ParticleSpaceAreaSeting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Low Quality (Default)")> _
        Public Property FoliageDrawRadiusSetting() As String
            Get
                Return CType(Me("FoliageDrawRadiusSetting"), String)
            End Get
            Set(ByVal value As String)
                Me("FoliageDrawRadiusSetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Low Quality (Default)")> _
        Public Property ShadowFilterRadiusSetting() As String
            Get
                Return CType(Me("ShadowFilterRadiusSetting"), String)
            End Get
            Set(ByVal value As String)
                Me("ShadowFilterRadiusSetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Low Quality (Default)")> _
        Public Property ShadowDepthBiasSetting() As String
            Get
                Return CType(Me("ShadowDepthBiasSetting"), String)
            End Get
            Set(ByVal value As String)
                Me("ShadowDepthBiasSetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property CharacterLODDistance1Setting() As String
            Get
                Return CType(Me("CharacterLODDistance1Setting"), String)
            End Get
            Set(ByVal value As String)
                Me("CharacterLODDistance1Setting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property CharacterLODDistance2Setting() As String
            Get
                Return CType(Me("CharacterLODDistance2Setting"), String)
            End Get
            Set(ByVal value As String)
                Me("CharacterLODDistance2Setting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property VehicleLODDistanceSetting() As String
            Get
                Return CType(Me("VehicleLODDistanceSetting"), String)
            End Get
            Set(ByVal value As String)
                Me("VehicleLODDistanceSetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property VehicleCullDistanceSetting() As String
            Get
                Return CType(Me("VehicleCullDistanceSetting"), String)
            End Get
            Set(ByVal value As String)
                Me("VehicleCullDistanceSetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property PedestrianLODDistanceSetting() As String
            Get
                Return CType(Me("PedestrianLODDistanceSetting"), String)
            End Get
            Set(ByVal value As String)
                Me("PedestrianLODDistanceSetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property PedestrianCullDistanceSetting() As String
            Get
                Return CType(Me("PedestrianCullDistanceSetting"), String)
            End Get
            Set(ByVal value As String)
                Me("PedestrianCullDistanceSetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property DriverLODDistanceSetting() As String
            Get
                Return CType(Me("DriverLODDistanceSetting"), String)
            End Get
            Set(ByVal value As String)
                Me("DriverLODDistanceSetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property DriverCullDistanceSetting() As String
            Get
                Return CType(Me("DriverCullDistanceSetting"), String)
            End Get
            Set(ByVal value As String)
                Me("DriverCullDistanceSetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property LCVehicleLODDistanceSetting() As String
            Get
                Return CType(Me("LCVehicleLODDistanceSetting"), String)
            End Get
            Set(ByVal value As String)
                Me("LCVehicleLODDistanceSetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property LCVehicleCullDistanceSetting() As String
            Get
                Return CType(Me("LCVehicleCullDistanceSetting"), String)
            End Get
            Set(ByVal value As String)
                Me("LCVehicleCullDistanceSetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Medium Quality (Default)")> _
        Public Property MaxMemoryCacheEntrySetting() As String
            Get
                Return CType(Me("MaxMemoryCacheEntrySetting"), String)
            End Get
            Set(ByVal value As String)
                Me("MaxMemoryCacheEntrySetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property DXTLocalCharacterSetting() As Boolean
            Get
                Return CType(Me("DXTLocalCharacterSetting"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("DXTLocalCharacterSetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property DXTLocalVehicleSetting() As Boolean
            Get
                Return CType(Me("DXTLocalVehicleSetting"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("DXTLocalVehicleSetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property DXTOtherCharacterSetting() As Boolean
            Get
                Return CType(Me("DXTOtherCharacterSetting"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("DXTOtherCharacterSetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property DXTOtherVehicleSetting() As Boolean
            Get
                Return CType(Me("DXTOtherVehicleSetting"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("DXTOtherVehicleSetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property DXTNormalSetting() As Boolean
            Get
                Return CType(Me("DXTNormalSetting"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("DXTNormalSetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("High Quality (Default)")> _
        Public Property TextureStreamingMemorySetting() As String
            Get
                Return CType(Me("TextureStreamingMemorySetting"), String)
            End Get
            Set(ByVal value As String)
                Me("TextureStreamingMemorySetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("High Quality (Default)")> _
        Public Property TexturePoolMemorySetting() As String
            Get
                Return CType(Me("TexturePoolMemorySetting"), String)
            End Get
            Set(ByVal value As String)
                Me("TexturePoolMemorySetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("High Quality (Default)")> _
        Public Property MeshStreamingMemorySetting() As String
            Get
                Return CType(Me("MeshStreamingMemorySetting"), String)
            End Get
            Set(ByVal value As String)
                Me("MeshStreamingMemorySetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property TextureCreationPerFrameSetting() As String
            Get
                Return CType(Me("TextureCreationPerFrameSetting"), String)
            End Get
            Set(ByVal value As String)
                Me("TextureCreationPerFrameSetting") = value
            End Set
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.My_Game_Launcher.My.MySettings
            Get
                Return Global.My_Game_Launcher.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
