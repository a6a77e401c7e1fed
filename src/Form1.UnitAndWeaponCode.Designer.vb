Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        '
        'NumWorkerBeesToolStripMenuItem
        '
        Me.NumWorkerBeesToolStripMenuItem.Text = "numberOfWorkerBees"
        Me.NumWorkerBeesToolStripMenuItem.ToolTipText = "numberOfWorkerBees = "
        '
        'WorkerBeeHardpointsToolStripMenuItem
        '
        Me.WorkerBeeHardpointsToolStripMenuItem.Name = "WorkerBeeHardpointsToolStripMenuItem"
        Me.WorkerBeeHardpointsToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.WorkerBeeHardpointsToolStripMenuItem.Text = "workerBeeHardpoints"
        Me.WorkerBeeHardpointsToolStripMenuItem.ToolTipText = "workerBeeHardpoints = " & Chr(34) & "hpxx" & Chr(34)
        '
        'WeldingBeamSpriteToolStripMenuItem
        '
        Me.WeldingBeamSpriteToolStripMenuItem.Name = "WeldingBeamSpriteToolStripMenuItem"
        Me.WeldingBeamSpriteToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.WeldingBeamSpriteToolStripMenuItem.Text = "WeldingBeamSprite"
        Me.WeldingBeamSpriteToolStripMenuItem.ToolTipText = "WeldingBeamSprite = " & Chr(34)
        '
        'AnimateBeesToolStripMenuItem
        '
        Me.AnimateBeesToolStripMenuItem.Name = "AnimateBeesToolStripMenuItem"
        Me.AnimateBeesToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.AnimateBeesToolStripMenuItem.Text = "animateBees"
        Me.AnimateBeesToolStripMenuItem.ToolTipText = "animateBees = "
        '
        'TimeUntilTakeoffToolStripMenuItem
        '
        Me.TimeUntilTakeoffToolStripMenuItem.Name = "TimeUntilTakeoffToolStripMenuItem"
        Me.TimeUntilTakeoffToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.TimeUntilTakeoffToolStripMenuItem.Text = "timeUntilTakeoff"
        Me.TimeUntilTakeoffToolStripMenuItem.ToolTipText = "timeUntilTakeoff = "
        '
        'TimeWeldingToolStripMenuItem
        '
        Me.TimeWeldingToolStripMenuItem.Name = "TimeWeldingToolStripMenuItem"
        Me.TimeWeldingToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.TimeWeldingToolStripMenuItem.Text = "timeWelding"
        Me.TimeWeldingToolStripMenuItem.ToolTipText = "timeWelding = "
        '
        'TimeUntilClosureToolStripMenuItem
        '
        Me.TimeUntilClosureToolStripMenuItem.Name = "TimeUntilClosureToolStripMenuItem"
        Me.TimeUntilClosureToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.TimeUntilClosureToolStripMenuItem.Text = "timeUntilClosure"
        Me.TimeUntilClosureToolStripMenuItem.ToolTipText = "timeUntilClosure"
        '
        'ReserveItem0ToolStripMenuItem
        '
        Me.ReserveItem0ToolStripMenuItem.Name = "ReserveItem0ToolStripMenuItem"
        Me.ReserveItem0ToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.ReserveItem0ToolStripMenuItem.Text = "reserveItem0"
        '
        'SecondaryBuildItem0ToolStripMenuItem
        '
        Me.SecondaryBuildItem0ToolStripMenuItem.Name = "SecondaryBuildItem0ToolStripMenuItem"
        Me.SecondaryBuildItem0ToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.SecondaryBuildItem0ToolStripMenuItem.Text = "secondaryBuildItem0"
        '
        'BuildAnimationToolStripMenuItem
        '
        Me.BuildAnimationToolStripMenuItem.Name = "BuildAnimationToolStripMenuItem"
        Me.BuildAnimationToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.BuildAnimationToolStripMenuItem.Text = "buildAnimation"
        '
        'UnitNameToolStripMenuItem
        '
        Me.UnitNameToolStripMenuItem.Name = "UnitNameToolStripMenuItem"
        Me.UnitNameToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.UnitNameToolStripMenuItem.Text = "unitName"
        Me.UnitNameToolStripMenuItem.ToolTipText = "unitName = " & Chr(34)
        '
        'TootipToolStripMenuItem
        '
        Me.TootipToolStripMenuItem.Name = "TootipToolStripMenuItem"
        Me.TootipToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.TootipToolStripMenuItem.Text = "tootip"
        Me.TootipToolStripMenuItem.ToolTipText = "tooltip = " & Chr(34)
        '
        'VerboseTooltipToolStripMenuItem
        '
        Me.VerboseTooltipToolStripMenuItem.Name = "VerboseTooltipToolStripMenuItem"
        Me.VerboseTooltipToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.VerboseTooltipToolStripMenuItem.Text = "verboseTooltip"
        Me.VerboseTooltipToolStripMenuItem.ToolTipText = "verboseTooltip = " & Chr(34)
        '
        'RaceToolStripMenuItem
        '
        Me.RaceToolStripMenuItem.Name = "RaceToolStripMenuItem"
        Me.RaceToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.RaceToolStripMenuItem.Text = "race"
        Me.RaceToolStripMenuItem.ToolTipText = "race = " & Chr(34)
        '
        'BuildTimeToolStripMenuItem
        '
        Me.BuildTimeToolStripMenuItem.Name = "BuildTimeToolStripMenuItem"
        Me.BuildTimeToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.BuildTimeToolStripMenuItem.Text = "buildTime"
        Me.BuildTimeToolStripMenuItem.ToolTipText = "buildTime = "
        '
        'OfficerCostToolStripMenuItem
        '
        Me.OfficerCostToolStripMenuItem.Name = "OfficerCostToolStripMenuItem"
        Me.OfficerCostToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.OfficerCostToolStripMenuItem.Text = "officerCost"
        Me.OfficerCostToolStripMenuItem.ToolTipText = "officerCost = "
        '
        'CrewCostToolStripMenuItem
        '
        Me.CrewCostToolStripMenuItem.Name = "CrewCostToolStripMenuItem"
        Me.CrewCostToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.CrewCostToolStripMenuItem.Text = "crewCost"
        Me.CrewCostToolStripMenuItem.ToolTipText = "crewCost = "
        '
        'MaximumCrewToolStripMenuItem
        '
        Me.MaximumCrewToolStripMenuItem.Name = "MaximumCrewToolStripMenuItem"
        Me.MaximumCrewToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.MaximumCrewToolStripMenuItem.Text = "maximumCrew"
        Me.MaximumCrewToolStripMenuItem.ToolTipText = "maximumCrew = "
        '
        'DilithiumCostToolStripMenuItem
        '
        Me.DilithiumCostToolStripMenuItem.Name = "DilithiumCostToolStripMenuItem"
        Me.DilithiumCostToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.DilithiumCostToolStripMenuItem.Text = "dilithiumCost"
        Me.DilithiumCostToolStripMenuItem.ToolTipText = "dilithiumCost = "
        '
        'MetalCostToolStripMenuItem
        '
        Me.MetalCostToolStripMenuItem.Name = "MetalCostToolStripMenuItem"
        Me.MetalCostToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.MetalCostToolStripMenuItem.Text = "metalCost"
        Me.MetalCostToolStripMenuItem.ToolTipText = "metalCost = "
        '
        'LatinumCostToolStripMenuItem
        '
        Me.LatinumCostToolStripMenuItem.Name = "LatinumCostToolStripMenuItem"
        Me.LatinumCostToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.LatinumCostToolStripMenuItem.Text = "latinumCost"
        Me.LatinumCostToolStripMenuItem.ToolTipText = "latinumCost = "
        '
        'BiomatterCostToolStripMenuItem
        '
        Me.BiomatterCostToolStripMenuItem.Name = "BiomatterCostToolStripMenuItem"
        Me.BiomatterCostToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.BiomatterCostToolStripMenuItem.Text = "biomatterCost"
        Me.BiomatterCostToolStripMenuItem.ToolTipText = "biomatterCost = "
        '
        'CurHealthToolStripMenuItem
        '
        Me.CurHealthToolStripMenuItem.Name = "CurHealthToolStripMenuItem"
        Me.CurHealthToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.CurHealthToolStripMenuItem.Text = "curHealth"
        Me.CurHealthToolStripMenuItem.ToolTipText = "curHealth = "
        '
        'CurShieldsToolStripMenuItem
        '
        Me.CurShieldsToolStripMenuItem.Name = "CurShieldsToolStripMenuItem"
        Me.CurShieldsToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.CurShieldsToolStripMenuItem.Text = "curShields"
        Me.CurShieldsToolStripMenuItem.ToolTipText = "curShields = "
        '
        'MaxHealthToolStripMenuItem
        '
        Me.MaxHealthToolStripMenuItem.Name = "MaxHealthToolStripMenuItem"
        Me.MaxHealthToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.MaxHealthToolStripMenuItem.Text = "maxHealth"
        Me.MaxHealthToolStripMenuItem.ToolTipText = "maxHealth = "
        '
        'ShieldRateToolStripMenuItem
        '
        Me.ShieldRateToolStripMenuItem.Name = "ShieldRateToolStripMenuItem"
        Me.ShieldRateToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.ShieldRateToolStripMenuItem.Text = "shieldRate"
        Me.ShieldRateToolStripMenuItem.ToolTipText = "shieldRate = "
        '
        'ShieldProtectionToolStripMenuItem
        '
        Me.ShieldProtectionToolStripMenuItem.Name = "ShieldProtectionToolStripMenuItem"
        Me.ShieldProtectionToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.ShieldProtectionToolStripMenuItem.Text = "shieldProtection"
        Me.ShieldProtectionToolStripMenuItem.ToolTipText = "shieldProtection = "
        '
        'ShieldDelayToolStripMenuItem
        '
        Me.ShieldDelayToolStripMenuItem.Name = "ShieldDelayToolStripMenuItem"
        Me.ShieldDelayToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.ShieldDelayToolStripMenuItem.Text = "shieldDelay"
        Me.ShieldDelayToolStripMenuItem.ToolTipText = "shieldDelay = "
        '
        'RangeScanToolStripMenuItem
        '
        Me.RangeScanToolStripMenuItem.Name = "RangeScanToolStripMenuItem"
        Me.RangeScanToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.RangeScanToolStripMenuItem.Text = "rangeScan"
        Me.RangeScanToolStripMenuItem.ToolTipText = "rangeScan = "
        '
        'DamagedScanToolStripMenuItem
        '
        Me.DamagedScanToolStripMenuItem.Name = "DamagedScanToolStripMenuItem"
        Me.DamagedScanToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.DamagedScanToolStripMenuItem.Text = "damagedScan"
        Me.DamagedScanToolStripMenuItem.ToolTipText = "damagedScan = "
        '
        'IsHeroToolStripMenuItem
        '
        Me.IsHeroToolStripMenuItem.Name = "IsHeroToolStripMenuItem"
        Me.IsHeroToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.IsHeroToolStripMenuItem.Text = "isHero"
        Me.IsHeroToolStripMenuItem.ToolTipText = "isHero = "
        '
        'LabelToolStripMenuItem
        '
        Me.LabelToolStripMenuItem.Name = "LabelToolStripMenuItem"
        Me.LabelToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.LabelToolStripMenuItem.Text = "label"
        Me.LabelToolStripMenuItem.ToolTipText = "label = " & Chr(34)
        '
        'PossibleCraftNamesToolStripMenuItem
        '
        Me.PossibleCraftNamesToolStripMenuItem.Name = "PossibleCraftNamesToolStripMenuItem"
        Me.PossibleCraftNamesToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.PossibleCraftNamesToolStripMenuItem.Text = "possibleCraftNames"
        Me.PossibleCraftNamesToolStripMenuItem.ToolTipText = "possibleCraftNames = " & Chr(34) & Chr(34)
        '
        'AnimationToolStripMenuItem1
        '
        Me.AnimationToolStripMenuItem1.Name = "AnimationToolStripMenuItem1"
        Me.AnimationToolStripMenuItem1.Size = New System.Drawing.Size(201, 22)
        Me.AnimationToolStripMenuItem1.Text = "animation"
        '
        'BaseNameToolStripMenuItem
        '
        Me.BaseNameToolStripMenuItem.Name = "BaseNameToolStripMenuItem"
        Me.BaseNameToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.BaseNameToolStripMenuItem.Text = "baseName"
        '
        'ScaleSODToolStripMenuItem
        '
        Me.ScaleSODToolStripMenuItem.Name = "ScaleSODToolStripMenuItem"
        Me.ScaleSODToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.ScaleSODToolStripMenuItem.Text = "scaleSOD"
        '
        'WeaponCodeToolStripMenuItem
        '
        Me.WeaponCodeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddNewWeaponToolStripMenuItem, Me.AddWaeponHardpointsToolStripMenuItem, Me.ToolStripSeparator1, Me.AddEngineHardpointsToolStripMenuItem, Me.AddLifeSupportHardpointsToolStripMenuItem, Me.AddWeaponsHardpointsToolStripMenuItem, Me.AddShieldHardpointsToolStripMenuItem1, Me.AddSensorHardpointsToolStripMenuItem, Me.AddHullHardpointsToolStripMenuItem, Me.AddCriticalHardpointsToolStripMenuItem})
        Me.WeaponCodeToolStripMenuItem.Name = "WeaponCodeToolStripMenuItem"
        Me.WeaponCodeToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.WeaponCodeToolStripMenuItem.Text = "Weapon Code"
        '
        'AddNewWeaponToolStripMenuItem
        '
        Me.AddNewWeaponToolStripMenuItem.Name = "AddNewWeaponToolStripMenuItem"
        Me.AddNewWeaponToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.AddNewWeaponToolStripMenuItem.Text = "Add New Weapon"
        Me.AddNewWeaponToolStripMenuItem.ToolTipText = "weaponx = " & Chr(34)
        '
        'AddWaeponHardpointsToolStripMenuItem
        '
        Me.AddWaeponHardpointsToolStripMenuItem.Name = "AddWaeponHardpointsToolStripMenuItem"
        Me.AddWaeponHardpointsToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.AddWaeponHardpointsToolStripMenuItem.Text = "Add Weapon Hardpoints"
        Me.AddWaeponHardpointsToolStripMenuItem.ToolTipText = "weaponHardpointsx = " & Chr(34)
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(217, 6)
        '
        'AddEngineHardpointsToolStripMenuItem
        '
        Me.AddEngineHardpointsToolStripMenuItem.Name = "AddEngineHardpointsToolStripMenuItem"
        Me.AddEngineHardpointsToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.AddEngineHardpointsToolStripMenuItem.Text = "Add Engine Hardpoints"
        Me.AddEngineHardpointsToolStripMenuItem.ToolTipText = "enginesTargetHardpoints = " & Chr(34)
        '
        'AddLifeSupportHardpointsToolStripMenuItem
        '
        Me.AddLifeSupportHardpointsToolStripMenuItem.Name = "AddLifeSupportHardpointsToolStripMenuItem"
        Me.AddLifeSupportHardpointsToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.AddLifeSupportHardpointsToolStripMenuItem.Text = "Add Life Support Hardpoints"
        Me.AddLifeSupportHardpointsToolStripMenuItem.ToolTipText = "lifeSupportTargetHardpoints = " & Chr(34)
        '
        'AddWeaponsHardpointsToolStripMenuItem
        '
        Me.AddWeaponsHardpointsToolStripMenuItem.Name = "AddWeaponsHardpointsToolStripMenuItem"
        Me.AddWeaponsHardpointsToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.AddWeaponsHardpointsToolStripMenuItem.Text = "Add Weapons Hardpoints"
        Me.AddWeaponsHardpointsToolStripMenuItem.ToolTipText = "weaponsTargetHardpoints = " & Chr(34)
        '
        'AddShieldHardpointsToolStripMenuItem1
        '
        Me.AddShieldHardpointsToolStripMenuItem1.Name = "AddShieldHardpointsToolStripMenuItem1"
        Me.AddShieldHardpointsToolStripMenuItem1.Size = New System.Drawing.Size(220, 22)
        Me.AddShieldHardpointsToolStripMenuItem1.Text = "Add Shield Hardpoints"
        Me.AddShieldHardpointsToolStripMenuItem1.ToolTipText = "shieldGeneratorTargetHardpoints = " & Chr(34)
        '
        'AddSensorHardpointsToolStripMenuItem
        '
        Me.AddSensorHardpointsToolStripMenuItem.Name = "AddSensorHardpointsToolStripMenuItem"
        Me.AddSensorHardpointsToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.AddSensorHardpointsToolStripMenuItem.Text = "Add Sensor Hardpoints"
        Me.AddSensorHardpointsToolStripMenuItem.ToolTipText = "sensorTargetHardpoints = " & Chr(34)
        '
        'AddHullHardpointsToolStripMenuItem
        '
        Me.AddHullHardpointsToolStripMenuItem.Name = "AddHullHardpointsToolStripMenuItem"
        Me.AddHullHardpointsToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.AddHullHardpointsToolStripMenuItem.Text = "Add Hull Hardpoints"
        Me.AddHullHardpointsToolStripMenuItem.ToolTipText = "hullTargetHardpoints = " & Chr(34)
        '
        'AddCriticalHardpointsToolStripMenuItem
        '
        Me.AddCriticalHardpointsToolStripMenuItem.Name = "AddCriticalHardpointsToolStripMenuItem"
        Me.AddCriticalHardpointsToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.AddCriticalHardpointsToolStripMenuItem.Text = "Add Critical Hardpoints"
        Me.AddCriticalHardpointsToolStripMenuItem.ToolTipText = "criticalTargetHardpoints = " & Chr(34)
        '
        'AICodingToolStripMenuItem
        '
        Me.AICodingToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IntrinsicValueToolStripMenuItem, Me.AttackPowerToolStripMenuItem})
        Me.AICodingToolStripMenuItem.Name = "AICodingToolStripMenuItem"
        Me.AICodingToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.AICodingToolStripMenuItem.Text = "AI Coding"
        '
        'IntrinsicValueToolStripMenuItem
        '
        Me.IntrinsicValueToolStripMenuItem.Name = "IntrinsicValueToolStripMenuItem"
        Me.IntrinsicValueToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.IntrinsicValueToolStripMenuItem.Text = "intrinsicValue"
        Me.IntrinsicValueToolStripMenuItem.ToolTipText = "intrinsicValue = *.*f"
        '
        'AttackPowerToolStripMenuItem
        '
        Me.AttackPowerToolStripMenuItem.Name = "AttackPowerToolStripMenuItem"
        Me.AttackPowerToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.AttackPowerToolStripMenuItem.Text = "attackPower"
        Me.AttackPowerToolStripMenuItem.ToolTipText = "attackPower = *.*f"
        '
        'CrewModifierToolStripMenuItem
        '
        Me.CrewModifierToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WeaponYellowToolStripMenuItem, Me.WeaponRedToolStripMenuItem})
        Me.CrewModifierToolStripMenuItem.Name = "CrewModifierToolStripMenuItem"
        Me.CrewModifierToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.CrewModifierToolStripMenuItem.Text = "Crew Modifier"
        '
        'WeaponYellowToolStripMenuItem
        '
        Me.WeaponYellowToolStripMenuItem.Name = "WeaponYellowToolStripMenuItem"
        Me.WeaponYellowToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.WeaponYellowToolStripMenuItem.Text = "weaponYellow"
        Me.WeaponYellowToolStripMenuItem.ToolTipText = "weaponYellow = *.*f"
        '
        'WeaponRedToolStripMenuItem
        '
        Me.WeaponRedToolStripMenuItem.Name = "WeaponRedToolStripMenuItem"
        Me.WeaponRedToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.WeaponRedToolStripMenuItem.Text = "weaponRed"
        Me.WeaponRedToolStripMenuItem.ToolTipText = "weaponRed = *.*f"
        '
        'WeaponCreatingToolStripMenuItem
        '
        Me.WeaponCreatingToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ClassLabelsToolStripMenuItem, Me.IncludeToolStripMenuItem2, Me.HitMidifierToolStripMenuItem, Me.FireSoundToolStripMenuItem, Me.HitChanceToolStripMenuItem, Me.RangeToolStripMenuItem, Me.ShotDelayToolStripMenuItem, Me.OrdNameToolStripMenuItem, Me.WpnNameToolStripMenuItem, Me.ToolStripSeparator2, Me.OrdSpecificToolStripMenuItem, Me.CrewModifierToolStripMenuItem1, Me.LightSpecificToolStripMenuItem, Me.LifeSpanToolStripMenuItem, Me.ShotSpeedToolStripMenuItem, Me.SpriteToolStripMenuItem1, Me.ShotColorToolStripMenuItem, Me.RadiusToolStripMenuItem, Me.SpriteDurationToolStripMenuItem, Me.LengthToolStripMenuItem, Me.SpecialEnergyCostToolStripMenuItem})
        Me.WeaponCreatingToolStripMenuItem.Name = "WeaponCreatingToolStripMenuItem"
        Me.WeaponCreatingToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.WeaponCreatingToolStripMenuItem.Text = "Weapon Creating"
        '
        'ClassLabelsToolStripMenuItem
        '
        Me.ClassLabelsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SpecialWeaponsClassLavToolStripMenuItem, Me.ShockwaveClasslabelsToolStripMenuItem, Me.ToolStripSeparator3, Me.ClasslabelToolStripMenuItem2, Me.CannonToolStripMenuItem, Me.AreaCannonToolStripMenuItem, Me.LauncherToolStripMenuItem, Me.AreamissileToolStripMenuItem, Me.ToggleweaponToolStripMenuItem, Me.PhaserToolStripMenuItem1, Me.PhotontorpedoToolStripMenuItem, Me.PphaserToolStripMenuItem})
        Me.ClassLabelsToolStripMenuItem.Name = "ClassLabelsToolStripMenuItem"
        Me.ClassLabelsToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.ClassLabelsToolStripMenuItem.Text = "classLabels"
        '
        'SpecialWeaponsClassLavToolStripMenuItem
        '
        Me.SpecialWeaponsClassLavToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WeaponsToolStripMenuItem, Me.DefensiveToolStripMenuItem, Me.CloakToolStripMenuItem, Me.BeamsToolStripMenuItem, Me.ObjectCreationToolStripMenuItem, Me.ComputerHackingToolStripMenuItem, Me.TranportationToolStripMenuItem, Me.SupersToolStripMenuItem})
        Me.SpecialWeaponsClassLavToolStripMenuItem.Name = "SpecialWeaponsClassLavToolStripMenuItem"
        Me.SpecialWeaponsClassLavToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.SpecialWeaponsClassLavToolStripMenuItem.Text = "Special Weapons Classlabels"
        '
        'WeaponsToolStripMenuItem
        '
        Me.WeaponsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AccelcannonToolStripMenuItem, Me.AntimineToolStripMenuItem, Me.BiopulseToolStripMenuItem, Me.BorgboreToolStripMenuItem, Me.ChainpulsarToolStripMenuItem, Me.ContainbreachToolStripMenuItem, Me.DeathchantToolStripMenuItem, Me.DronesweaponToolStripMenuItem, Me.FluxwaveToolStripMenuItem, Me.GravmineToolStripMenuItem, Me.HoldingbmToolStripMenuItem, Me.HoloemitterToolStripMenuItem, Me.InsanityToolStripMenuItem, Me.KlingonCommandoTeamToolStripMenuItem, Me.ManheimeffectToolStripMenuItem, Me.MicroToolStripMenuItem, Me.MinelayerToolStripMenuItem, Me.PlasmacannonToolStripMenuItem, Me.PolerontorpedoToolStripMenuItem, Me.PsiDisruptToolStripMenuItem, Me.PsychonicBlastToolStripMenuItem, Me.RangedobjectaffectorToolStripMenuItem, Me.ShielddisruptorToolStripMenuItem, Me.ShieldhToolStripMenuItem, Me.ShieldremovingtorpedoToolStripMenuItem, Me.TargNebToolStripMenuItem, Me.TechassimbeamToolStripMenuItem, Me.TechassimToolStripMenuItem, Me.WarpcoreoverloadToolStripMenuItem})
        Me.WeaponsToolStripMenuItem.Name = "WeaponsToolStripMenuItem"
        Me.WeaponsToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.WeaponsToolStripMenuItem.Text = "Offensive"
        '
        'AccelcannonToolStripMenuItem
        '
        Me.AccelcannonToolStripMenuItem.Name = "AccelcannonToolStripMenuItem"
        Me.AccelcannonToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.AccelcannonToolStripMenuItem.Text = "accelcannon"
        Me.AccelcannonToolStripMenuItem.ToolTipText = "SPRITE ORDNANCE - With only planets as acceptable " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "targets, this weapon appears in the stock game on " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the Cardassian Kulinor class vessel."
        '
        'AntimineToolStripMenuItem
        '
        Me.AntimineToolStripMenuItem.Name = "AntimineToolStripMenuItem"
        Me.AntimineToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.AntimineToolStripMenuItem.Text = "antimine"
        Me.AntimineToolStripMenuItem.ToolTipText = ".SOD ORDNANCE - The game's antimatter mine " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "really works more like a static missile, waiting for " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "a target to come into range, then moving to meet it. "
        '
        'BiopulseToolStripMenuItem
        '
        Me.BiopulseToolStripMenuItem.Name = "BiopulseToolStripMenuItem"
        Me.BiopulseToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.BiopulseToolStripMenuItem.Text = "biopulse"
        Me.BiopulseToolStripMenuItem.ToolTipText = "FIRING - Used to link multiple ships' fire, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "as in the 8472 planet-smashing biopulse " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "weapon involving battleships and a frigate. "
        '
        'BorgboreToolStripMenuItem
        '
        Me.BorgboreToolStripMenuItem.Name = "BorgboreToolStripMenuItem"
        Me.BorgboreToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.BorgboreToolStripMenuItem.Text = "borgbore"
        Me.BorgboreToolStripMenuItem.ToolTipText = "SPRITE ORDNANCE - Beam used by the " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Borg to assimilate crew from the target, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "seen on the stock Borg Assimilator."
        '
        'ChainpulsarToolStripMenuItem
        '
        Me.ChainpulsarToolStripMenuItem.Name = "ChainpulsarToolStripMenuItem"
        Me.ChainpulsarToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.ChainpulsarToolStripMenuItem.Text = "chainpulsar"
        Me.ChainpulsarToolStripMenuItem.ToolTipText = "SPRITE ORDNANCE - The chain reaction pulsar is a " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "multi-targeting ""bouncing bomb"" style weapon, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "available on the stock Federation Akira class starship."
        '
        'ContainbreachToolStripMenuItem
        '
        Me.ContainbreachToolStripMenuItem.Name = "ContainbreachToolStripMenuItem"
        Me.ContainbreachToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.ContainbreachToolStripMenuItem.Text = "containbreach"
        Me.ContainbreachToolStripMenuItem.ToolTipText = resources.GetString("ContainbreachToolStripMenuItem.ToolTipText")
        '
        'DeathchantToolStripMenuItem
        '
        Me.DeathchantToolStripMenuItem.Name = "DeathchantToolStripMenuItem"
        Me.DeathchantToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.DeathchantToolStripMenuItem.Text = "deathchant"
        Me.DeathchantToolStripMenuItem.ToolTipText = resources.GetString("DeathchantToolStripMenuItem.ToolTipText")
        '
        'DronesweaponToolStripMenuItem
        '
        Me.DronesweaponToolStripMenuItem.Name = "DronesweaponToolStripMenuItem"
        Me.DronesweaponToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.DronesweaponToolStripMenuItem.Text = "drones_weapon"
        Me.DronesweaponToolStripMenuItem.ToolTipText = resources.GetString("DronesweaponToolStripMenuItem.ToolTipText")
        '
        'FluxwaveToolStripMenuItem
        '
        Me.FluxwaveToolStripMenuItem.Name = "FluxwaveToolStripMenuItem"
        Me.FluxwaveToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.FluxwaveToolStripMenuItem.Text = "fluxwave"
        Me.FluxwaveToolStripMenuItem.ToolTipText = ".SOD WAVE ORDNANCE - Turns off their " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "engines in a swirling display of contempt " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for physics."
        '
        'GravmineToolStripMenuItem
        '
        Me.GravmineToolStripMenuItem.Name = "GravmineToolStripMenuItem"
        Me.GravmineToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.GravmineToolStripMenuItem.Text = "gravmine"
        Me.GravmineToolStripMenuItem.ToolTipText = ".SOD ORDNANCE - Gravity mines latch onto ships " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and slow them down. They can only be removed " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in a repair process (ship or yard). "
        '
        'HoldingbmToolStripMenuItem
        '
        Me.HoldingbmToolStripMenuItem.Name = "HoldingbmToolStripMenuItem"
        Me.HoldingbmToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.HoldingbmToolStripMenuItem.Text = "holding_bm"
        Me.HoldingbmToolStripMenuItem.ToolTipText = "Holding Beam Holds target in " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "place and beams crew aboard it."
        '
        'HoloemitterToolStripMenuItem
        '
        Me.HoloemitterToolStripMenuItem.Name = "HoloemitterToolStripMenuItem"
        Me.HoloemitterToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.HoloemitterToolStripMenuItem.Text = "holoemitter"
        Me.HoloemitterToolStripMenuItem.ToolTipText = "WAVE ORDNANCE - The Romulan Shadow class vessel " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "can use the Holo-Emitter weapon, easily the most a" & _
    "nnoying " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "weapon in the game. "
        '
        'InsanityToolStripMenuItem
        '
        Me.InsanityToolStripMenuItem.Name = "InsanityToolStripMenuItem"
        Me.InsanityToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.InsanityToolStripMenuItem.Text = "insanity"
        Me.InsanityToolStripMenuItem.ToolTipText = "WAVE ORDNANCE - Using their psionic abilities, Species 8472 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "can create considerable problems by making your" & _
    " crew insane. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This weapon also plays a role in some Breen weapon mods. "
        '
        'KlingonCommandoTeamToolStripMenuItem
        '
        Me.KlingonCommandoTeamToolStripMenuItem.Name = "KlingonCommandoTeamToolStripMenuItem"
        Me.KlingonCommandoTeamToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.KlingonCommandoTeamToolStripMenuItem.Text = "KlingonCommandoTeam"
        Me.KlingonCommandoTeamToolStripMenuItem.ToolTipText = resources.GetString("KlingonCommandoTeamToolStripMenuItem.ToolTipText")
        '
        'ManheimeffectToolStripMenuItem
        '
        Me.ManheimeffectToolStripMenuItem.Name = "ManheimeffectToolStripMenuItem"
        Me.ManheimeffectToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.ManheimeffectToolStripMenuItem.Text = "manheimeffect"
        Me.ManheimeffectToolStripMenuItem.ToolTipText = resources.GetString("ManheimeffectToolStripMenuItem.ToolTipText")
        '
        'MicroToolStripMenuItem
        '
        Me.MicroToolStripMenuItem.Name = "MicroToolStripMenuItem"
        Me.MicroToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.MicroToolStripMenuItem.Text = "micro"
        Me.MicroToolStripMenuItem.ToolTipText = ".SOD ORDNANCE - Not a wave effect but a projectile, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "this weapon dissipates special energy, and can be f" & _
    "ound " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "aboard the Klingon Fek'lhr class starship. "
        '
        'MinelayerToolStripMenuItem
        '
        Me.MinelayerToolStripMenuItem.Name = "MinelayerToolStripMenuItem"
        Me.MinelayerToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.MinelayerToolStripMenuItem.Text = "minelayer"
        Me.MinelayerToolStripMenuItem.ToolTipText = "FIRING - Used on all the mines in the game, this " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "basically serves as a launcher for .SOD based " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "projectiles of all kinds. "
        '
        'PlasmacannonToolStripMenuItem
        '
        Me.PlasmacannonToolStripMenuItem.Name = "PlasmacannonToolStripMenuItem"
        Me.PlasmacannonToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.PlasmacannonToolStripMenuItem.Text = "plasmacannon"
        Me.PlasmacannonToolStripMenuItem.ToolTipText = "SPRITE ORDNANCE - The Klingon Negh'var class vessel uses its " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ion Cannon, which isn't all that dissimilar from" & _
    " any other sprite-based " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "torpedo, it just uses special energy and hurts more. "
        '
        'PolerontorpedoToolStripMenuItem
        '
        Me.PolerontorpedoToolStripMenuItem.Name = "PolerontorpedoToolStripMenuItem"
        Me.PolerontorpedoToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.PolerontorpedoToolStripMenuItem.Text = "polerontorpedo"
        Me.PolerontorpedoToolStripMenuItem.ToolTipText = resources.GetString("PolerontorpedoToolStripMenuItem.ToolTipText")
        '
        'PsiDisruptToolStripMenuItem
        '
        Me.PsiDisruptToolStripMenuItem.Name = "PsiDisruptToolStripMenuItem"
        Me.PsiDisruptToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.PsiDisruptToolStripMenuItem.Text = "psiDisrupt"
        Me.PsiDisruptToolStripMenuItem.ToolTipText = "SPRITE ORDNANCE - Species 8472 uses psionic " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "disruption to completely disable a targeted ship " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for a specified length of time. "
        '
        'PsychonicBlastToolStripMenuItem
        '
        Me.PsychonicBlastToolStripMenuItem.Name = "PsychonicBlastToolStripMenuItem"
        Me.PsychonicBlastToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.PsychonicBlastToolStripMenuItem.Text = "PsychonicBlast"
        Me.PsychonicBlastToolStripMenuItem.ToolTipText = resources.GetString("PsychonicBlastToolStripMenuItem.ToolTipText")
        '
        'RangedobjectaffectorToolStripMenuItem
        '
        Me.RangedobjectaffectorToolStripMenuItem.Name = "RangedobjectaffectorToolStripMenuItem"
        Me.RangedobjectaffectorToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.RangedobjectaffectorToolStripMenuItem.Text = "rangedobjectaffector"
        Me.RangedobjectaffectorToolStripMenuItem.ToolTipText = "WAVE ORDNANCE - See the entry in the .ODF " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "commands list for more detailed information " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "about the various settings for this classLabel. "
        '
        'ShielddisruptorToolStripMenuItem
        '
        Me.ShielddisruptorToolStripMenuItem.Name = "ShielddisruptorToolStripMenuItem"
        Me.ShielddisruptorToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.ShielddisruptorToolStripMenuItem.Text = "shield_disruptor"
        Me.ShielddisruptorToolStripMenuItem.ToolTipText = resources.GetString("ShielddisruptorToolStripMenuItem.ToolTipText")
        '
        'ShieldhToolStripMenuItem
        '
        Me.ShieldhToolStripMenuItem.Name = "ShieldhToolStripMenuItem"
        Me.ShieldhToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.ShieldhToolStripMenuItem.Text = "shieldh"
        Me.ShieldhToolStripMenuItem.ToolTipText = "SPRITE ORDNANCE - The Nebula class Federation " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "starship's shield disruptor is torpedo based, and" & _
    " lasts " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for a period of time, at which point it can be fired again."
        '
        'ShieldremovingtorpedoToolStripMenuItem
        '
        Me.ShieldremovingtorpedoToolStripMenuItem.Name = "ShieldremovingtorpedoToolStripMenuItem"
        Me.ShieldremovingtorpedoToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.ShieldremovingtorpedoToolStripMenuItem.Text = "shieldremovingtorpedo"
        Me.ShieldremovingtorpedoToolStripMenuItem.ToolTipText = "While not used in A2, the Borg shield-removing " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "torpedo works in a similar fashion to the ""shieldh"" classLabel."
        '
        'TargNebToolStripMenuItem
        '
        Me.TargNebToolStripMenuItem.Name = "TargNebToolStripMenuItem"
        Me.TargNebToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.TargNebToolStripMenuItem.Text = "TargNeb"
        Me.TargNebToolStripMenuItem.ToolTipText = "NEBULA TARGETER - Makes it possible to fire the " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "weapon selected into a nebula rather than at an" & _
    " object."
        '
        'TechassimbeamToolStripMenuItem
        '
        Me.TechassimbeamToolStripMenuItem.Name = "TechassimbeamToolStripMenuItem"
        Me.TechassimbeamToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.TechassimbeamToolStripMenuItem.Text = "tech_assim_beam"
        Me.TechassimbeamToolStripMenuItem.ToolTipText = "SPRITE ORDNANCE - The beam used by Borg cubes " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to assimilate technologies from adversaries. These" & _
    " " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "weapons are then available for their use as well."
        '
        'TechassimToolStripMenuItem
        '
        Me.TechassimToolStripMenuItem.Name = "TechassimToolStripMenuItem"
        Me.TechassimToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.TechassimToolStripMenuItem.Text = "techassim"
        Me.TechassimToolStripMenuItem.ToolTipText = "ASSIMILATOR - The means of getting assimilated " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "technology available to the whole Collective. It'" & _
    "s " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "widely believed the AI cannot use this ability."
        '
        'WarpcoreoverloadToolStripMenuItem
        '
        Me.WarpcoreoverloadToolStripMenuItem.Name = "WarpcoreoverloadToolStripMenuItem"
        Me.WarpcoreoverloadToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.WarpcoreoverloadToolStripMenuItem.Text = "warpcoreoverload"
        Me.WarpcoreoverloadToolStripMenuItem.ToolTipText = "SPRITE ORDNANCE - Overloads the warp cores " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of enemy vessels, disabling their engines tempora" & _
    "rily. "
        '
        'DefensiveToolStripMenuItem
        '
        Me.DefensiveToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BorgenergyemitterToolStripMenuItem, Me.EsconverterToolStripMenuItem, Me.FedrepairteamToolStripMenuItem, Me.FedshieldemitterToolStripMenuItem, Me.HoloGeneratorToolStripMenuItem, Me.HologenweaponToolStripMenuItem, Me.MyotronToolStripMenuItem, Me.PDLBeamToolStripMenuItem, Me.PointDefenseLaserToolStripMenuItem, Me.PosijammerToolStripMenuItem, Me.ReflectweaponToolStripMenuItem, Me.RegenerationToolStripMenuItem, Me.RemodulationToolStripMenuItem, Me.RfieldToolStripMenuItem, Me.RomulanSpyToolStripMenuItem, Me.ShieldinvToolStripMenuItem})
        Me.DefensiveToolStripMenuItem.Name = "DefensiveToolStripMenuItem"
        Me.DefensiveToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.DefensiveToolStripMenuItem.Text = "Defensive"
        '
        'BorgenergyemitterToolStripMenuItem
        '
        Me.BorgenergyemitterToolStripMenuItem.Name = "BorgenergyemitterToolStripMenuItem"
        Me.BorgenergyemitterToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.BorgenergyemitterToolStripMenuItem.Text = "borgenergyemitter"
        Me.BorgenergyemitterToolStripMenuItem.ToolTipText = resources.GetString("BorgenergyemitterToolStripMenuItem.ToolTipText")
        '
        'EsconverterToolStripMenuItem
        '
        Me.EsconverterToolStripMenuItem.Name = "EsconverterToolStripMenuItem"
        Me.EsconverterToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.EsconverterToolStripMenuItem.Text = "esconverter"
        Me.EsconverterToolStripMenuItem.ToolTipText = "SPRITE ORDNANCE - The energy/shield converter " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of the Romulan Shadow class vessel uses special " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "energy to restore shield strength."
        '
        'FedrepairteamToolStripMenuItem
        '
        Me.FedrepairteamToolStripMenuItem.Name = "FedrepairteamToolStripMenuItem"
        Me.FedrepairteamToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.FedrepairteamToolStripMenuItem.Text = "fedrepairteam"
        Me.FedrepairteamToolStripMenuItem.ToolTipText = resources.GetString("FedrepairteamToolStripMenuItem.ToolTipText")
        '
        'FedshieldemitterToolStripMenuItem
        '
        Me.FedshieldemitterToolStripMenuItem.Name = "FedshieldemitterToolStripMenuItem"
        Me.FedshieldemitterToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.FedshieldemitterToolStripMenuItem.Text = "fedshieldemitter"
        Me.FedshieldemitterToolStripMenuItem.ToolTipText = "WAVE ORDNANCE - Sends a wave of energy " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "which boosts friendly objects' shields. The " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Federation Aegian class starship uses this " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "weapon in a stock game."
        '
        'HoloGeneratorToolStripMenuItem
        '
        Me.HoloGeneratorToolStripMenuItem.Name = "HoloGeneratorToolStripMenuItem"
        Me.HoloGeneratorToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.HoloGeneratorToolStripMenuItem.Text = "HoloGenerator"
        Me.HoloGeneratorToolStripMenuItem.ToolTipText = ".SOD ORDNANCE - Used aboard Starfleet's " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Incursion hero ship, the Holo-Generator gives " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the ship the appearance of its target."
        '
        'HologenweaponToolStripMenuItem
        '
        Me.HologenweaponToolStripMenuItem.Name = "HologenweaponToolStripMenuItem"
        Me.HologenweaponToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.HologenweaponToolStripMenuItem.Text = "hologen_weapon"
        Me.HologenweaponToolStripMenuItem.ToolTipText = "This classLabel appears to be left over " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "from A1, in which the Incursion also " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "played a major role. "
        '
        'MyotronToolStripMenuItem
        '
        Me.MyotronToolStripMenuItem.Name = "MyotronToolStripMenuItem"
        Me.MyotronToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.MyotronToolStripMenuItem.Text = "myotron"
        Me.MyotronToolStripMenuItem.ToolTipText = ".SOD ORDNANCE - Used to disable the weapons " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "systems of enemy objects, the Myotronic Inhibitor " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is found aboard the Romulan Raptor class vessel."
        '
        'PDLBeamToolStripMenuItem
        '
        Me.PDLBeamToolStripMenuItem.Name = "PDLBeamToolStripMenuItem"
        Me.PDLBeamToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.PDLBeamToolStripMenuItem.Text = "PDLBeam"
        Me.PDLBeamToolStripMenuItem.ToolTipText = "SPRITE ORDNANCE - This is the beam of phaser energ" & _
    "y " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "that specifically targets incoming projectile-based w" & _
    "eapons, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "including mines and torpedoes. "
        '
        'PointDefenseLaserToolStripMenuItem
        '
        Me.PointDefenseLaserToolStripMenuItem.Name = "PointDefenseLaserToolStripMenuItem"
        Me.PointDefenseLaserToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.PointDefenseLaserToolStripMenuItem.Text = "PointDefenseLaser"
        Me.PointDefenseLaserToolStripMenuItem.ToolTipText = "FIRING - This is the targeting matrix and " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "firing point for the Federation Nebula class " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "vessel's point-defense phaser system. "
        '
        'PosijammerToolStripMenuItem
        '
        Me.PosijammerToolStripMenuItem.Name = "PosijammerToolStripMenuItem"
        Me.PosijammerToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.PosijammerToolStripMenuItem.Text = "posijammer"
        Me.PosijammerToolStripMenuItem.ToolTipText = "WAVE ORDNANCE - The positronic jamming " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "device used by the Romulans disables sensors " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "on all ships within a specified range. "
        '
        'ReflectweaponToolStripMenuItem
        '
        Me.ReflectweaponToolStripMenuItem.Name = "ReflectweaponToolStripMenuItem"
        Me.ReflectweaponToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.ReflectweaponToolStripMenuItem.Text = "reflectweapon"
        Me.ReflectweaponToolStripMenuItem.ToolTipText = "OBJECT REFLECTOR - Used aboard the Federation's " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sovereign class starship, the Corbomite Reflector " & _
    "can " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "be set to reflect beams and/or projectiles."
        '
        'RegenerationToolStripMenuItem
        '
        Me.RegenerationToolStripMenuItem.Name = "RegenerationToolStripMenuItem"
        Me.RegenerationToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.RegenerationToolStripMenuItem.Text = "regeneration"
        Me.RegenerationToolStripMenuItem.ToolTipText = "REGENERATION - Rapidly enhances the ability " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of Borg Spheres in the stock game to repair " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "their ship's systems and shields."
        '
        'RemodulationToolStripMenuItem
        '
        Me.RemodulationToolStripMenuItem.Name = "RemodulationToolStripMenuItem"
        Me.RemodulationToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.RemodulationToolStripMenuItem.Text = "remodulation"
        Me.RemodulationToolStripMenuItem.ToolTipText = resources.GetString("RemodulationToolStripMenuItem.ToolTipText")
        '
        'RfieldToolStripMenuItem
        '
        Me.RfieldToolStripMenuItem.Name = "RfieldToolStripMenuItem"
        Me.RfieldToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.RfieldToolStripMenuItem.Text = "rfield"
        Me.RfieldToolStripMenuItem.ToolTipText = resources.GetString("RfieldToolStripMenuItem.ToolTipText")
        '
        'RomulanSpyToolStripMenuItem
        '
        Me.RomulanSpyToolStripMenuItem.Name = "RomulanSpyToolStripMenuItem"
        Me.RomulanSpyToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.RomulanSpyToolStripMenuItem.Text = "RomulanSpy"
        Me.RomulanSpyToolStripMenuItem.ToolTipText = "SPRITE ORDNANCE - Virtually identical to the " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "clairvoyance effect of Species 8472, the Romulan " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
    "spy comes with a hardcoded indicator that a " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & """spy is on board!"" in the wireframe."
        '
        'ShieldinvToolStripMenuItem
        '
        Me.ShieldinvToolStripMenuItem.Name = "ShieldinvToolStripMenuItem"
        Me.ShieldinvToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.ShieldinvToolStripMenuItem.Text = "shieldinv"
        Me.ShieldinvToolStripMenuItem.ToolTipText = "SPRITE ORDNANCE - The Romulan warbird's special " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "weapon takes shield energy from enemy targets to " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "supplement their own shielding. "
        '
        'CloakToolStripMenuItem
        '
        Me.CloakToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CloakingdeviceToolStripMenuItem, Me.DetectcloakToolStripMenuItem, Me.PhasecloakdeviceToolStripMenuItem})
        Me.CloakToolStripMenuItem.Name = "CloakToolStripMenuItem"
        Me.CloakToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.CloakToolStripMenuItem.Text = "Cloak"
        '
        'CloakingdeviceToolStripMenuItem
        '
        Me.CloakingdeviceToolStripMenuItem.Name = "CloakingdeviceToolStripMenuItem"
        Me.CloakingdeviceToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.CloakingdeviceToolStripMenuItem.Text = "cloakingdevice"
        Me.CloakingdeviceToolStripMenuItem.ToolTipText = "CLOAKING DEVICE - The cloaking device appears " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "on numerous vessels and conceals them from sensor" & _
    "s, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "without a tachyon detection grid to find them. "
        '
        'DetectcloakToolStripMenuItem
        '
        Me.DetectcloakToolStripMenuItem.Name = "DetectcloakToolStripMenuItem"
        Me.DetectcloakToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.DetectcloakToolStripMenuItem.Text = "detectcloak"
        Me.DetectcloakToolStripMenuItem.ToolTipText = "The tachyon detection grids aboard most scouts" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " rely upon this simply-stated classLabel. "
        '
        'PhasecloakdeviceToolStripMenuItem
        '
        Me.PhasecloakdeviceToolStripMenuItem.Name = "PhasecloakdeviceToolStripMenuItem"
        Me.PhasecloakdeviceToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.PhasecloakdeviceToolStripMenuItem.Text = "phasecloakdevice"
        Me.PhasecloakdeviceToolStripMenuItem.ToolTipText = resources.GetString("PhasecloakdeviceToolStripMenuItem.ToolTipText")
        '
        'BeamsToolStripMenuItem
        '
        Me.BeamsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ColonizerPodToolStripMenuItem, Me.ColonybmToolStripMenuItem, Me.FusingweaponToolStripMenuItem, Me.MinebmToolStripMenuItem, Me.ResourceExtractionBeamToolStripMenuItem, Me.SelfdestructToolStripMenuItem, Me.SeparatingweaponToolStripMenuItem, Me.SpeedboostToolStripMenuItem, Me.TractorbmToolStripMenuItem})
        Me.BeamsToolStripMenuItem.Name = "BeamsToolStripMenuItem"
        Me.BeamsToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.BeamsToolStripMenuItem.Text = "Non-Offense/Defense"
        '
        'ColonizerPodToolStripMenuItem
        '
        Me.ColonizerPodToolStripMenuItem.Name = "ColonizerPodToolStripMenuItem"
        Me.ColonizerPodToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.ColonizerPodToolStripMenuItem.Text = "ColonizerPod"
        Me.ColonizerPodToolStripMenuItem.ToolTipText = ".SOD ORDNANCE - This determines that the weapon " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "being deployed is a pod of colonists, rather than" & _
    " " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "anything that can do harm to the enemy. "
        '
        'ColonybmToolStripMenuItem
        '
        Me.ColonybmToolStripMenuItem.Name = "ColonybmToolStripMenuItem"
        Me.ColonybmToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.ColonybmToolStripMenuItem.Text = "colonybm"
        Me.ColonybmToolStripMenuItem.ToolTipText = "SPRITE ORDNANCE - Beam used by the Borg " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "colony ship to assimilate entire worlds. "
        '
        'FusingweaponToolStripMenuItem
        '
        Me.FusingweaponToolStripMenuItem.Name = "FusingweaponToolStripMenuItem"
        Me.FusingweaponToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.FusingweaponToolStripMenuItem.Text = "fusingweapon"
        Me.FusingweaponToolStripMenuItem.ToolTipText = "FUSION SCRIPT - Allows a ship to be upgraded, two " & _
    "or " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "more ships to build into something bigger. Not rever" & _
    "sible. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Can be done in as many different combinations as you" & _
    " want. "
        '
        'MinebmToolStripMenuItem
        '
        Me.MinebmToolStripMenuItem.Name = "MinebmToolStripMenuItem"
        Me.MinebmToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.MinebmToolStripMenuItem.Text = "minebm"
        Me.MinebmToolStripMenuItem.ToolTipText = "SPRITE ORDNANCE - The mining beam creates " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "resources out of moons, planets and nebulae alike."
        '
        'ResourceExtractionBeamToolStripMenuItem
        '
        Me.ResourceExtractionBeamToolStripMenuItem.Name = "ResourceExtractionBeamToolStripMenuItem"
        Me.ResourceExtractionBeamToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.ResourceExtractionBeamToolStripMenuItem.Text = "resourceExtractionBeam"
        Me.ResourceExtractionBeamToolStripMenuItem.ToolTipText = "SPRITE ORDNANCE - Not the same thing " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "as a mining beam, used by Species 8472."
        '
        'SelfdestructToolStripMenuItem
        '
        Me.SelfdestructToolStripMenuItem.Name = "SelfdestructToolStripMenuItem"
        Me.SelfdestructToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.SelfdestructToolStripMenuItem.Text = "selfdestruct"
        Me.SelfdestructToolStripMenuItem.ToolTipText = "SELF DESTRUCT - ""Authorization Picard 347 Alpha Ta" & _
    "ngo. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Three second silent countdown. Enable."" Requires no or" & _
    "dnance. "
        '
        'SeparatingweaponToolStripMenuItem
        '
        Me.SeparatingweaponToolStripMenuItem.Name = "SeparatingweaponToolStripMenuItem"
        Me.SeparatingweaponToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.SeparatingweaponToolStripMenuItem.Text = "separatingweapon"
        Me.SeparatingweaponToolStripMenuItem.ToolTipText = resources.GetString("SeparatingweaponToolStripMenuItem.ToolTipText")
        '
        'SpeedboostToolStripMenuItem
        '
        Me.SpeedboostToolStripMenuItem.Name = "SpeedboostToolStripMenuItem"
        Me.SpeedboostToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.SpeedboostToolStripMenuItem.Text = "speed_boost"
        Me.SpeedboostToolStripMenuItem.ToolTipText = "ZOOM ZOOM ZOOM - Enhances the engines on a vessel " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "so that impulse speeds are roughly doubled for a s" & _
    "hort " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "time. Used as a stand-alone weapon since it has no ord" & _
    "nance."
        '
        'TractorbmToolStripMenuItem
        '
        Me.TractorbmToolStripMenuItem.Name = "TractorbmToolStripMenuItem"
        Me.TractorbmToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.TractorbmToolStripMenuItem.Text = "tractor_bm"
        Me.TractorbmToolStripMenuItem.ToolTipText = "SPRITE ORDNANCE - Typically this serves as a " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "tractor beam but other mods have been known " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to use this classLabel for grappling lines etc."
        '
        'ObjectCreationToolStripMenuItem
        '
        Me.ObjectCreationToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IonstormobjToolStripMenuItem, Me.IonstormtpToolStripMenuItem, Me.NebCreatorToolStripMenuItem, Me.NebulafluxToolStripMenuItem, Me.NebGenerationToolStripMenuItem, Me.QuantumeffectToolStripMenuItem, Me.UtribeamToolStripMenuItem, Me.UballobjToolStripMenuItem})
        Me.ObjectCreationToolStripMenuItem.Name = "ObjectCreationToolStripMenuItem"
        Me.ObjectCreationToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.ObjectCreationToolStripMenuItem.Text = "Object Creation"
        '
        'IonstormobjToolStripMenuItem
        '
        Me.IonstormobjToolStripMenuItem.Name = "IonstormobjToolStripMenuItem"
        Me.IonstormobjToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.IonstormobjToolStripMenuItem.Text = "ionstorm_obj"
        Me.IonstormobjToolStripMenuItem.ToolTipText = "MAP OBJECT - The actual ion storm " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cloud itself as it appears on the map is " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "defined using this classLabel. "
        '
        'IonstormtpToolStripMenuItem
        '
        Me.IonstormtpToolStripMenuItem.Name = "IonstormtpToolStripMenuItem"
        Me.IonstormtpToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.IonstormtpToolStripMenuItem.Text = "ionstorm_tp"
        Me.IonstormtpToolStripMenuItem.ToolTipText = "SPRITE ORDNANCE - While it might seem like a " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "one-shot deal, this classLabel can actually gener" & _
    "ate j" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ust about any given map object."
        '
        'NebCreatorToolStripMenuItem
        '
        Me.NebCreatorToolStripMenuItem.Name = "NebCreatorToolStripMenuItem"
        Me.NebCreatorToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.NebCreatorToolStripMenuItem.Text = "NebCreator"
        Me.NebCreatorToolStripMenuItem.ToolTipText = "NEBULA ORDNANCE - Creates the nebula you " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "identify for it to use (or, if you use ""gwell""," & _
    " a gravity well) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "around the object using the weapon. "
        '
        'NebulafluxToolStripMenuItem
        '
        Me.NebulafluxToolStripMenuItem.Name = "NebulafluxToolStripMenuItem"
        Me.NebulafluxToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.NebulafluxToolStripMenuItem.Text = "nebulaflux"
        Me.NebulafluxToolStripMenuItem.ToolTipText = resources.GetString("NebulafluxToolStripMenuItem.ToolTipText")
        '
        'NebGenerationToolStripMenuItem
        '
        Me.NebGenerationToolStripMenuItem.Name = "NebGenerationToolStripMenuItem"
        Me.NebGenerationToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.NebGenerationToolStripMenuItem.Text = "NebGeneration"
        Me.NebGenerationToolStripMenuItem.ToolTipText = "This classLabel has a relationship to the ""nebCreat" & _
    "or"" " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "classLabel that isn't entirely clear, especially si" & _
    "nce the " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "other classLabel seems to do all the work. "
        '
        'QuantumeffectToolStripMenuItem
        '
        Me.QuantumeffectToolStripMenuItem.Name = "QuantumeffectToolStripMenuItem"
        Me.QuantumeffectToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.QuantumeffectToolStripMenuItem.Text = "quantumeffect"
        Me.QuantumeffectToolStripMenuItem.ToolTipText = resources.GetString("QuantumeffectToolStripMenuItem.ToolTipText")
        '
        'UtribeamToolStripMenuItem
        '
        Me.UtribeamToolStripMenuItem.Name = "UtribeamToolStripMenuItem"
        Me.UtribeamToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.UtribeamToolStripMenuItem.Text = "utribeam"
        Me.UtribeamToolStripMenuItem.ToolTipText = "ULTRITIUM WEAPON - The initial point from which " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "other objects are created by the Borg Diamond's " & _
    "ultritium " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "burst weapon. "
        '
        'UballobjToolStripMenuItem
        '
        Me.UballobjToolStripMenuItem.Name = "UballobjToolStripMenuItem"
        Me.UballobjToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
    End Sub
End Class
