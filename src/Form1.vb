Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FIleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ODFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UntiCodeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IncludeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IncludeToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.AssaultodfToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BattleodfToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Cruise1odfToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Cruise2odfToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Cruise3odfToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DestroyodfToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FrigateodfToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ScoutBasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SpecialodfToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SuperodfToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StationodfToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TurretodfToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BorgstationodfToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PododfToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CargoodfToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ConstodfToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FreightodfToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ColonyodfToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.SystemHitpointsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ShieldGeneratorHitPointsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EnginesHitPointsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WeaponsHitPointsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LifeSupportHitPointsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SensorsHitPointsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ConstructionPerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BuildItemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WorkerBeeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WeldingBeamToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NumWorkerBeesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WorkerBeeHardpointsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WeldingBeamSpriteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AnimateBeesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TimeUntilTakeoffToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TimeWeldingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TimeUntilClosureToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ReserveItem0ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SecondaryBuildItem0ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BuildAnimationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UnitNameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TootipToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VerboseTooltipToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RaceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BuildTimeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OfficerCostToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CrewCostToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MaximumCrewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DilithiumCostToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MetalCostToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LatinumCostToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BiomatterCostToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CurHealthToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CurShieldsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MaxHealthToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ShieldRateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ShieldProtectionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ShieldDelayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RangeScanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DamagedScanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IsHeroToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LabelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PossibleCraftNamesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AnimationToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.BaseNameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ScaleSODToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WeaponCodeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddNewWeaponToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddWaeponHardpointsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.AddEngineHardpointsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddLifeSupportHardpointsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddWeaponsHardpointsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddShieldHardpointsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.AddSensorHardpointsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddHullHardpointsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddCriticalHardpointsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AICodingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IntrinsicValueToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AttackPowerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CrewModifierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WeaponYellowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WeaponRedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WeaponCreatingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ClassLabelsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SpecialWeaponsClassLavToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WeaponsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AccelcannonToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AntimineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BiopulseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BorgboreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ChainpulsarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ContainbreachToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DeathchantToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DronesweaponToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FluxwaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GravmineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HoldingbmToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HoloemitterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InsanityToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KlingonCommandoTeamToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ManheimeffectToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MicroToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MinelayerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PlasmacannonToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PolerontorpedoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PsiDisruptToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PsychonicBlastToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RangedobjectaffectorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ShielddisruptorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ShieldhToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ShieldremovingtorpedoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TargNebToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TechassimbeamToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TechassimToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WarpcoreoverloadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DefensiveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BorgenergyemitterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EsconverterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FedrepairteamToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FedshieldemitterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HoloGeneratorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HologenweaponToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MyotronToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PDLBeamToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PointDefenseLaserToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PosijammerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ReflectweaponToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RegenerationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RemodulationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RfieldToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RomulanSpyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ShieldinvToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CloakToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CloakingdeviceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DetectcloakToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PhasecloakdeviceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BeamsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ColonizerPodToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ColonybmToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FusingweaponToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MinebmToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ResourceExtractionBeamToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SelfdestructToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SeparatingweaponToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SpeedboostToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TractorbmToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ObjectCreationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IonstormobjToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IonstormtpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NebCreatorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NebulafluxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NebGenerationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.QuantumeffectToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UtribeamToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UballobjToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ComputerHackingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ClairvoyanceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CvoyantLinkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NanitesordnanceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OverrideToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TranportationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TransriftToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TransRiftWeaponToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TranswarpconduitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TranswarpdriveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WormholegenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SupersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BlackholecreatorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RepulsionwaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TemporalToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ShockwaveClasslabelsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ShockwavexplodeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FireballexplodeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OmegaexplodeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.ClasslabelToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.CannonToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AreaCannonToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LauncherToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AreamissileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToggleweaponToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PhaserToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.PhotontorpedoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PphaserToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IncludeToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.IncludeToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.PhaserToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PhotonToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PulseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PlaseroToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PhotonoodfToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PulseoodfToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HitMidifierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ImpulseToHitModifierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StopToHitModifierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToHitImpulseModifierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToHitStopModifierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FireSoundToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HitChanceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RangeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ShotDelayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OrdNameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WpnNameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.OrdSpecificToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DamageBaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DamageVarianceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DamageThresholdToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CrewModifierToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ShieldCrewModifierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HullCrewModifierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LightSpecificToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LightColorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LightFalloffStartToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LightFalloffRangeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LifeSpanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ShotSpeedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SpriteToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ShotColorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RadiusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SpriteDurationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LengthToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SpecialEnergyCostToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UnitBaseCodeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ClasslabelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ClassLabelToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.CargoshipodfToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CraftodfToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ColonyodfToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ConstructionrigodfToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EvolverodfToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FreighterodfToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MinearrayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MiningodfToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PminingodfToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PlanetodfToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PlanetshieldodfToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PododfToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.RepairShipodfToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ResearchodfToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ScavengerodfToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SensorodfToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ShipyardodfToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StarbaseodfToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TradingstationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UpgradeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SoundsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EventSelectToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EventAcknowledgeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EventAttackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EventStopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EventMoveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EventRepairToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ContextSensitiveMenusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AlertToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CombatToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TansporterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FacilityToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BuildershipToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ShipToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IsstarbaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SHOWMOVEMENTAUTONOMYToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SHOWSWAUTONOMYToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CanrepairToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CansanddToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CanexploreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MinerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HashitpointsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HascrewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CangaurdToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AlwaysRecomputeRallyPointToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MinerToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ScoutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AssaultToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CanattackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DefaultGreenAlertToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MaxExtraWeaponsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MissileDetonatorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CargoshipToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ColonyshipToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RepairshipToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RecyclerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FreighterSpecificToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ResourcesCanHandleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MaxDilithiumToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MaxMetalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MaxLatinumToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MaxBiomatterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DilithiumTransferRateToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.MetalTransferRateToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.LatinumTransferRateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BiomatterTransferRateToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.LatinumsprayhardpointToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SpeedFractionCarryingLatinumToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExplosionUnitsPerLatinumToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ShipclassToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.AvoidanceClassToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CanAttackPlanetsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PhysicsFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TrekPhysicsFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FireballToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ShipTypeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KeymapLabelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AiNameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MmaxResourceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ColonistsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CanOnlyAttackPlanetsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BoardingPartyStrengthToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SelfDestructToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.RecyclesInPlaceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StationOptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RecycleExchangeRateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PodHardpointsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DockinghardpointToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PercentTradeProfitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CargoKey1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CargoTransferRateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MiningMultiplierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FreighterNameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IsShipUpgradeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UpgradeLevelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UpgradeMultiplierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UpgradeSystemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IsTranswarpGateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WormholeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OrbitTimeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MoveBelowCombatAreaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DistanceBelowGridToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddToPlannerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DirectorRadiusScaleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DetectRangeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FootprintBuffersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FootprintBufferToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EastBufferToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WestBufferToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NorthBufferToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SouthBufferToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RepairOptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RepairRateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RecrewRateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RepairFacilityToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RepairHardpointToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RepairAnimationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RepairSideToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DecommissionFacilityToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DilithiumRecyclingFractionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MetalRecyclingFractionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PlanetOptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IsColonizableToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RequiresTerraformToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MaxPopulationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MaximumCrewToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.MaxCrewGainToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CivilianPopulationModifierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AmbientSoundToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AmbientMinimumDistanceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AmbientMaximumDistanceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AmbientMinimumFactorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AmbientMaximumFactorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ResourceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TurbulenceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GroundDistanceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GroundTextureNameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AtmosphereTextureNameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MapIconToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HitPointsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HitPercentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PhysicsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PhysicsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.PhysicsTypeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HoverToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BorgToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BorgToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.MaxRotationSpeedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TooSlowToTurnToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FrontBackInertiaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BraccelControlStiffnessToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RotationAccelerationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RotationStiffnessToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CombatSpeedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ImpulseSpeedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WarpSpeedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TooCloseToTurnToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PathLeadDistanceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CombatPhysicsFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IncludeToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.AddQuoteMarkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddSeperatorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TechTreeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddBlankLineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddSeperatorToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.SpriteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GUIGLOBALToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BuildButtonLineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WireframeLinesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Line1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Line2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Line3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Line4ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Line5ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EMITTERToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SpritenodeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EmitterNodeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EmitterToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.TypeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PixelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SpriteToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ExpansionrateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FiringperiodToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LifespanToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.VelocityToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SpreadangleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ParticlecountToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CloudradiusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EndemitterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SPRITESToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SPRITEDEFINITIONSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SPRITENODEDEFINITIONSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SPRITENODEDEFINITIONSCONSTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TEXANIMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AnimationToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.OffsetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AutomaticallyGenerateKeyframesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AutoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AutosquareToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AutorowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AutocolumnToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AutoscalarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KeyframesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WEAPONToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WeaponLineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TextureAnimationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ANIMATIONToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AnimationToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.FieldToAnimateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ColourLinearToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ColourStepToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DrawLinearToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DrawStepToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KeyframesToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.EXPLOSIONToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TextureCustizeAndAnimationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SpritenodeToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.DAMAGEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DamageTextureLineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DamageTextureNodeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DamageTextureNodefirefire2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.txtNote = New System.Windows.Forms.RichTextBox
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.PP125ODFCommandsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MaxBuildNumbersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ReplaceweaponToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ReplacementclassToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ReplacementkeepNameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ReplacementKeepOwnerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ReplacementClassPositionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ReplacementCreationTypeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FIleToolStripMenuItem, Me.ODFToolStripMenuItem, Me.TechTreeToolStripMenuItem, Me.SpriteToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(660, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FIleToolStripMenuItem
        '
        Me.FIleToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenToolStripMenuItem, Me.SaveToolStripMenuItem, Me.CloseToolStripMenuItem})
        Me.FIleToolStripMenuItem.Name = "FIleToolStripMenuItem"
        Me.FIleToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FIleToolStripMenuItem.Text = "File"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(111, 22)
        Me.OpenToolStripMenuItem.Text = "Open"
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(111, 22)
        Me.SaveToolStripMenuItem.Text = "Save"
        '
        'CloseToolStripMenuItem
        '
        Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        Me.CloseToolStripMenuItem.Size = New System.Drawing.Size(111, 22)
        Me.CloseToolStripMenuItem.Text = "Close"
        '
        'ODFToolStripMenuItem
        '
        Me.ODFToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UntiCodeToolStripMenuItem, Me.WeaponCodeToolStripMenuItem, Me.AICodingToolStripMenuItem, Me.CrewModifierToolStripMenuItem, Me.WeaponCreatingToolStripMenuItem, Me.UnitBaseCodeToolStripMenuItem, Me.StationOptionsToolStripMenuItem, Me.RepairOptionsToolStripMenuItem, Me.PlanetOptionsToolStripMenuItem, Me.PhysicsToolStripMenuItem, Me.PP125ODFCommandsToolStripMenuItem, Me.AddQuoteMarkToolStripMenuItem, Me.AddSeperatorToolStripMenuItem})
        Me.ODFToolStripMenuItem.Name = "ODFToolStripMenuItem"
        Me.ODFToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.ODFToolStripMenuItem.Text = "ODF"
        '
        'UntiCodeToolStripMenuItem
        '
        Me.UntiCodeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IncludeToolStripMenuItem, Me.SystemHitpointsToolStripMenuItem, Me.ConstructionPerToolStripMenuItem, Me.UnitNameToolStripMenuItem, Me.TootipToolStripMenuItem, Me.VerboseTooltipToolStripMenuItem, Me.RaceToolStripMenuItem, Me.BuildTimeToolStripMenuItem, Me.OfficerCostToolStripMenuItem, Me.CrewCostToolStripMenuItem, Me.MaximumCrewToolStripMenuItem, Me.DilithiumCostToolStripMenuItem, Me.MetalCostToolStripMenuItem, Me.LatinumCostToolStripMenuItem, Me.BiomatterCostToolStripMenuItem, Me.CurHealthToolStripMenuItem, Me.CurShieldsToolStripMenuItem, Me.MaxHealthToolStripMenuItem, Me.ShieldRateToolStripMenuItem, Me.ShieldProtectionToolStripMenuItem, Me.ShieldDelayToolStripMenuItem, Me.RangeScanToolStripMenuItem, Me.DamagedScanToolStripMenuItem, Me.IsHeroToolStripMenuItem, Me.LabelToolStripMenuItem, Me.PossibleCraftNamesToolStripMenuItem, Me.AnimationToolStripMenuItem1, Me.BaseNameToolStripMenuItem, Me.ScaleSODToolStripMenuItem})
        Me.UntiCodeToolStripMenuItem.Name = "UntiCodeToolStripMenuItem"
        Me.UntiCodeToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.UntiCodeToolStripMenuItem.Text = "UntiCode"
        '
        'IncludeToolStripMenuItem
        '
        Me.IncludeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IncludeToolStripMenuItem1, Me.AssaultodfToolStripMenuItem, Me.BattleodfToolStripMenuItem, Me.Cruise1odfToolStripMenuItem, Me.Cruise2odfToolStripMenuItem, Me.Cruise3odfToolStripMenuItem, Me.DestroyodfToolStripMenuItem, Me.FrigateodfToolStripMenuItem, Me.ScoutBasToolStripMenuItem, Me.SpecialodfToolStripMenuItem, Me.SuperodfToolStripMenuItem, Me.StationodfToolStripMenuItem, Me.TurretodfToolStripMenuItem, Me.BorgstationodfToolStripMenuItem, Me.PododfToolStripMenuItem, Me.CargoodfToolStripMenuItem, Me.ConstodfToolStripMenuItem, Me.FreightodfToolStripMenuItem, Me.ColonyodfToolStripMenuItem1})
        Me.IncludeToolStripMenuItem.Name = "IncludeToolStripMenuItem"
        Me.IncludeToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.IncludeToolStripMenuItem.Text = "#inlcude"
        '
        'IncludeToolStripMenuItem1
        '
        Me.IncludeToolStripMenuItem1.Name = "IncludeToolStripMenuItem1"
        Me.IncludeToolStripMenuItem1.Size = New System.Drawing.Size(160, 22)
        Me.IncludeToolStripMenuItem1.Text = "#include"
        Me.IncludeToolStripMenuItem1.ToolTipText = "#include """
        '
        'AssaultodfToolStripMenuItem
        '
        Me.AssaultodfToolStripMenuItem.Name = "AssaultodfToolStripMenuItem"
        Me.AssaultodfToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.AssaultodfToolStripMenuItem.Text = "assault.odf"
        Me.AssaultodfToolStripMenuItem.ToolTipText = "assault.odf"""
        '
        'BattleodfToolStripMenuItem
        '
        Me.BattleodfToolStripMenuItem.Name = "BattleodfToolStripMenuItem"
        Me.BattleodfToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.BattleodfToolStripMenuItem.Text = "battle.odf"
        Me.BattleodfToolStripMenuItem.ToolTipText = "battle.odf"""
        '
        'Cruise1odfToolStripMenuItem
        '
        Me.Cruise1odfToolStripMenuItem.Name = "Cruise1odfToolStripMenuItem"
        Me.Cruise1odfToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.Cruise1odfToolStripMenuItem.Text = "cruise1.odf"
        Me.Cruise1odfToolStripMenuItem.ToolTipText = "cruise1.odf"""
        '
        'Cruise2odfToolStripMenuItem
        '
        Me.Cruise2odfToolStripMenuItem.Name = "Cruise2odfToolStripMenuItem"
        Me.Cruise2odfToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.Cruise2odfToolStripMenuItem.Text = "cruise2.odf"
        Me.Cruise2odfToolStripMenuItem.ToolTipText = "cruise2.odf"""
        '
        'Cruise3odfToolStripMenuItem
        '
        Me.Cruise3odfToolStripMenuItem.Name = "Cruise3odfToolStripMenuItem"
        Me.Cruise3odfToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.Cruise3odfToolStripMenuItem.Text = "cruise3.odf"
        Me.Cruise3odfToolStripMenuItem.ToolTipText = "cruise3.odf"""
        '
        'DestroyodfToolStripMenuItem
        '
        Me.DestroyodfToolStripMenuItem.Name = "DestroyodfToolStripMenuItem"
        Me.DestroyodfToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.DestroyodfToolStripMenuItem.Text = "destroy.odf"
        Me.DestroyodfToolStripMenuItem.ToolTipText = "destroy.odf"""
        '
        'FrigateodfToolStripMenuItem
        '
        Me.FrigateodfToolStripMenuItem.Name = "FrigateodfToolStripMenuItem"
        Me.FrigateodfToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.FrigateodfToolStripMenuItem.Text = "frigate.odf"
        Me.FrigateodfToolStripMenuItem.ToolTipText = "frigate.odf"""
        '
        'ScoutBasToolStripMenuItem
        '
        Me.ScoutBasToolStripMenuItem.Name = "ScoutBasToolStripMenuItem"
        Me.ScoutBasToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.ScoutBasToolStripMenuItem.Text = "scoutBase.odf"
        Me.ScoutBasToolStripMenuItem.ToolTipText = "scoutBase.odf"""
        '
        'SpecialodfToolStripMenuItem
        '
        Me.SpecialodfToolStripMenuItem.Name = "SpecialodfToolStripMenuItem"
        Me.SpecialodfToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.SpecialodfToolStripMenuItem.Text = "special.odf"
        Me.SpecialodfToolStripMenuItem.ToolTipText = "special.odf"""
        '
        'SuperodfToolStripMenuItem
        '
        Me.SuperodfToolStripMenuItem.Name = "SuperodfToolStripMenuItem"
        Me.SuperodfToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.SuperodfToolStripMenuItem.Text = "super.odf"
        Me.SuperodfToolStripMenuItem.ToolTipText = "super.odf"""
        '
        'StationodfToolStripMenuItem
        '
        Me.StationodfToolStripMenuItem.Name = "StationodfToolStripMenuItem"
        Me.StationodfToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.StationodfToolStripMenuItem.Text = "station.odf"
        Me.StationodfToolStripMenuItem.ToolTipText = "station.odf"""
        '
        'TurretodfToolStripMenuItem
        '
        Me.TurretodfToolStripMenuItem.Name = "TurretodfToolStripMenuItem"
        Me.TurretodfToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.TurretodfToolStripMenuItem.Text = "turret.odf"
        Me.TurretodfToolStripMenuItem.ToolTipText = "turret.odf"""
        '
        'BorgstationodfToolStripMenuItem
        '
        Me.BorgstationodfToolStripMenuItem.Name = "BorgstationodfToolStripMenuItem"
        Me.BorgstationodfToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.BorgstationodfToolStripMenuItem.Text = "borgstation.odf"
        Me.BorgstationodfToolStripMenuItem.ToolTipText = "borgstation.odf"""
        '
        'PododfToolStripMenuItem
        '
        Me.PododfToolStripMenuItem.Name = "PododfToolStripMenuItem"
        Me.PododfToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.PododfToolStripMenuItem.Text = "pod.odf"
        Me.PododfToolStripMenuItem.ToolTipText = "pod.odf"""
        '
        'CargoodfToolStripMenuItem
        '
        Me.CargoodfToolStripMenuItem.Name = "CargoodfToolStripMenuItem"
        Me.CargoodfToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.CargoodfToolStripMenuItem.Text = "cargo.odf"
        Me.CargoodfToolStripMenuItem.ToolTipText = "cargo.odf"""
        '
        'ConstodfToolStripMenuItem
        '
        Me.ConstodfToolStripMenuItem.Name = "ConstodfToolStripMenuItem"
        Me.ConstodfToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.ConstodfToolStripMenuItem.Text = "const.odf"
        Me.ConstodfToolStripMenuItem.ToolTipText = "const.odf"""
        '
        'FreightodfToolStripMenuItem
        '
        Me.FreightodfToolStripMenuItem.Name = "FreightodfToolStripMenuItem"
        Me.FreightodfToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.FreightodfToolStripMenuItem.Text = "freight.odf"
        Me.FreightodfToolStripMenuItem.ToolTipText = "freight.odf"""
        '
        'ColonyodfToolStripMenuItem1
        '
        Me.ColonyodfToolStripMenuItem1.Name = "ColonyodfToolStripMenuItem1"
        Me.ColonyodfToolStripMenuItem1.Size = New System.Drawing.Size(160, 22)
        Me.ColonyodfToolStripMenuItem1.Text = "colony.odf"
        Me.ColonyodfToolStripMenuItem1.ToolTipText = "colony.odf"""
        '
        'SystemHitpointsToolStripMenuItem
        '
        Me.SystemHitpointsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ShieldGeneratorHitPointsToolStripMenuItem, Me.EnginesHitPointsToolStripMenuItem, Me.WeaponsHitPointsToolStripMenuItem, Me.LifeSupportHitPointsToolStripMenuItem, Me.SensorsHitPointsToolStripMenuItem})
        Me.SystemHitpointsToolStripMenuItem.Name = "SystemHitpointsToolStripMenuItem"
        Me.SystemHitpointsToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.SystemHitpointsToolStripMenuItem.Text = "System Hitpoints"
        '
        'ShieldGeneratorHitPointsToolStripMenuItem
        '
        Me.ShieldGeneratorHitPointsToolStripMenuItem.Name = "ShieldGeneratorHitPointsToolStripMenuItem"
        Me.ShieldGeneratorHitPointsToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.ShieldGeneratorHitPointsToolStripMenuItem.Text = "shieldGeneratorHitPoints"
        Me.ShieldGeneratorHitPointsToolStripMenuItem.ToolTipText = "shieldGeneratorHitPoints = "
        '
        'EnginesHitPointsToolStripMenuItem
        '
        Me.EnginesHitPointsToolStripMenuItem.Name = "EnginesHitPointsToolStripMenuItem"
        Me.EnginesHitPointsToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.EnginesHitPointsToolStripMenuItem.Text = "enginesHitPoints"
        Me.EnginesHitPointsToolStripMenuItem.ToolTipText = "engineHitPoints = "
        '
        'WeaponsHitPointsToolStripMenuItem
        '
        Me.WeaponsHitPointsToolStripMenuItem.Name = "WeaponsHitPointsToolStripMenuItem"
        Me.WeaponsHitPointsToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.WeaponsHitPointsToolStripMenuItem.Text = "weaponsHitPoints"
        Me.WeaponsHitPointsToolStripMenuItem.ToolTipText = "weaponsHitPoints = "
        '
        'LifeSupportHitPointsToolStripMenuItem
        '
        Me.LifeSupportHitPointsToolStripMenuItem.Name = "LifeSupportHitPointsToolStripMenuItem"
        Me.LifeSupportHitPointsToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.LifeSupportHitPointsToolStripMenuItem.Text = "lifeSupportHitPoints"
        Me.LifeSupportHitPointsToolStripMenuItem.ToolTipText = "lifeSupportHitPoints = "
        '
        'SensorsHitPointsToolStripMenuItem
        '
        Me.SensorsHitPointsToolStripMenuItem.Name = "SensorsHitPointsToolStripMenuItem"
        Me.SensorsHitPointsToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.SensorsHitPointsToolStripMenuItem.Text = "sensorsHitPoints"
        Me.SensorsHitPointsToolStripMenuItem.ToolTipText = "sensorHitPoints = "
        '
        'ConstructionPerToolStripMenuItem
        '
        Me.ConstructionPerToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BuildItemToolStripMenuItem, Me.WorkerBeeToolStripMenuItem, Me.WeldingBeamToolStripMenuItem, Me.NumWorkerBeesToolStripMenuItem, Me.WorkerBeeHardpointsToolStripMenuItem, Me.WeldingBeamSpriteToolStripMenuItem, Me.AnimateBeesToolStripMenuItem, Me.TimeUntilTakeoffToolStripMenuItem, Me.TimeWeldingToolStripMenuItem, Me.TimeUntilClosureToolStripMenuItem, Me.ReserveItem0ToolStripMenuItem, Me.SecondaryBuildItem0ToolStripMenuItem, Me.BuildAnimationToolStripMenuItem})
        Me.ConstructionPerToolStripMenuItem.Name = "ConstructionPerToolStripMenuItem"
        Me.ConstructionPerToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.ConstructionPerToolStripMenuItem.Text = "ConstructionParameters"
        '
        'BuildItemToolStripMenuItem
        '
        Me.BuildItemToolStripMenuItem.Name = "BuildItemToolStripMenuItem"
        Me.BuildItemToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.BuildItemToolStripMenuItem.Text = "buildItem"
        Me.BuildItemToolStripMenuItem.ToolTipText = "buildItemx = """
        '
        'WorkerBeeToolStripMenuItem
        '
        Me.WorkerBeeToolStripMenuItem.Name = "WorkerBeeToolStripMenuItem"
        Me.WorkerBeeToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.WorkerBeeToolStripMenuItem.Text = "workerBee"
        Me.WorkerBeeToolStripMenuItem.ToolTipText = "workerBeeName = """
        '
        'WeldingBeamToolStripMenuItem
        '
        Me.WeldingBeamToolStripMenuItem.Name = "WeldingBeamToolStripMenuItem"
        Me.WeldingBeamToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.WeldingBeamToolStripMenuItem.Text = "weldingBeam"
        Me.WeldingBeamToolStripMenuItem.ToolTipText = "WeldingBeamWidth = "
        '
        'NumWorkerBeesToolStripMenuItem
        '
        Me.NumWorkerBeesToolStripMenuItem.Name = "NumWorkerBeesToolStripMenuItem"
        Me.NumWorkerBeesToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

#End Region
End Class
