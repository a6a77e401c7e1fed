Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'ColonistsToolStripMenuItem
        '
        Me.ColonistsToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.ColonistsToolStripMenuItem.Text = "colonists"
        Me.ColonistsToolStripMenuItem.ToolTipText = "colonists = "
        '
        'CanOnlyAttackPlanetsToolStripMenuItem
        '
        Me.CanOnlyAttackPlanetsToolStripMenuItem.Name = "CanOnlyAttackPlanetsToolStripMenuItem"
        Me.CanOnlyAttackPlanetsToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.CanOnlyAttackPlanetsToolStripMenuItem.Text = "canOnlyAttackPlanets"
        Me.CanOnlyAttackPlanetsToolStripMenuItem.ToolTipText = "canOnlyAttackPlanets = "
        '
        'BoardingPartyStrengthToolStripMenuItem
        '
        Me.BoardingPartyStrengthToolStripMenuItem.Name = "BoardingPartyStrengthToolStripMenuItem"
        Me.BoardingPartyStrengthToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.BoardingPartyStrengthToolStripMenuItem.Text = "boardingPartyStrength"
        Me.BoardingPartyStrengthToolStripMenuItem.ToolTipText = "boardingPartyStrength = "
        '
        'SelfDestructToolStripMenuItem1
        '
        Me.SelfDestructToolStripMenuItem1.Name = "SelfDestructToolStripMenuItem1"
        Me.SelfDestructToolStripMenuItem1.Size = New System.Drawing.Size(204, 22)
        Me.SelfDestructToolStripMenuItem1.Text = "selfDestruct"
        Me.SelfDestructToolStripMenuItem1.ToolTipText = "selfDestruct = """
        '
        'RecyclesInPlaceToolStripMenuItem
        '
        Me.RecyclesInPlaceToolStripMenuItem.Name = "RecyclesInPlaceToolStripMenuItem"
        Me.RecyclesInPlaceToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.RecyclesInPlaceToolStripMenuItem.Text = "recyclesInPlace"
        Me.RecyclesInPlaceToolStripMenuItem.ToolTipText = "recyclesInPlace = "
        '
        'StationOptionsToolStripMenuItem
        '
        Me.StationOptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RecycleExchangeRateToolStripMenuItem, Me.PodHardpointsToolStripMenuItem, Me.DockinghardpointToolStripMenuItem, Me.PercentTradeProfitToolStripMenuItem, Me.CargoKey1ToolStripMenuItem, Me.CargoTransferRateToolStripMenuItem, Me.MiningMultiplierToolStripMenuItem, Me.FreighterNameToolStripMenuItem, Me.IsShipUpgradeToolStripMenuItem, Me.UpgradeLevelToolStripMenuItem, Me.UpgradeMultiplierToolStripMenuItem, Me.UpgradeSystemToolStripMenuItem, Me.IsTranswarpGateToolStripMenuItem, Me.WormholeToolStripMenuItem, Me.OrbitTimeToolStripMenuItem, Me.MoveBelowCombatAreaToolStripMenuItem, Me.DistanceBelowGridToolStripMenuItem, Me.AddToPlannerToolStripMenuItem, Me.DirectorRadiusScaleToolStripMenuItem, Me.DetectRangeToolStripMenuItem, Me.FootprintBuffersToolStripMenuItem})
        Me.StationOptionsToolStripMenuItem.Name = "StationOptionsToolStripMenuItem"
        Me.StationOptionsToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.StationOptionsToolStripMenuItem.Text = "Station Options"
        '
        'RecycleExchangeRateToolStripMenuItem
        '
        Me.RecycleExchangeRateToolStripMenuItem.Name = "RecycleExchangeRateToolStripMenuItem"
        Me.RecycleExchangeRateToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.RecycleExchangeRateToolStripMenuItem.Text = "recycleExchangeRate"
        '
        'PodHardpointsToolStripMenuItem
        '
        Me.PodHardpointsToolStripMenuItem.Name = "PodHardpointsToolStripMenuItem"
        Me.PodHardpointsToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.PodHardpointsToolStripMenuItem.Text = "podHardpoints"
        '
        'DockinghardpointToolStripMenuItem
        '
        Me.DockinghardpointToolStripMenuItem.Name = "DockinghardpointToolStripMenuItem"
        Me.DockinghardpointToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.DockinghardpointToolStripMenuItem.Text = "dockinghardpoint"
        '
        'PercentTradeProfitToolStripMenuItem
        '
        Me.PercentTradeProfitToolStripMenuItem.Name = "PercentTradeProfitToolStripMenuItem"
        Me.PercentTradeProfitToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.PercentTradeProfitToolStripMenuItem.Text = "percentTradeProfit"
        '
        'CargoKey1ToolStripMenuItem
        '
        Me.CargoKey1ToolStripMenuItem.Name = "CargoKey1ToolStripMenuItem"
        Me.CargoKey1ToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.CargoKey1ToolStripMenuItem.Text = "cargoKey1"
        '
        'CargoTransferRateToolStripMenuItem
        '
        Me.CargoTransferRateToolStripMenuItem.Name = "CargoTransferRateToolStripMenuItem"
        Me.CargoTransferRateToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.CargoTransferRateToolStripMenuItem.Text = "cargoTransferRate"
        '
        'MiningMultiplierToolStripMenuItem
        '
        Me.MiningMultiplierToolStripMenuItem.Name = "MiningMultiplierToolStripMenuItem"
        Me.MiningMultiplierToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.MiningMultiplierToolStripMenuItem.Text = "miningMultiplier"
        '
        'FreighterNameToolStripMenuItem
        '
        Me.FreighterNameToolStripMenuItem.Name = "FreighterNameToolStripMenuItem"
        Me.FreighterNameToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.FreighterNameToolStripMenuItem.Text = "freighterName"
        '
        'IsShipUpgradeToolStripMenuItem
        '
        Me.IsShipUpgradeToolStripMenuItem.Name = "IsShipUpgradeToolStripMenuItem"
        Me.IsShipUpgradeToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.IsShipUpgradeToolStripMenuItem.Text = "isShipUpgrade"
        '
        'UpgradeLevelToolStripMenuItem
        '
        Me.UpgradeLevelToolStripMenuItem.Name = "UpgradeLevelToolStripMenuItem"
        Me.UpgradeLevelToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.UpgradeLevelToolStripMenuItem.Text = "upgradeLevel"
        '
        'UpgradeMultiplierToolStripMenuItem
        '
        Me.UpgradeMultiplierToolStripMenuItem.Name = "UpgradeMultiplierToolStripMenuItem"
        Me.UpgradeMultiplierToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.UpgradeMultiplierToolStripMenuItem.Text = "upgradeMultiplier"
        '
        'UpgradeSystemToolStripMenuItem
        '
        Me.UpgradeSystemToolStripMenuItem.Name = "UpgradeSystemToolStripMenuItem"
        Me.UpgradeSystemToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.UpgradeSystemToolStripMenuItem.Text = "upgradeSystem"
        '
        'IsTranswarpGateToolStripMenuItem
        '
        Me.IsTranswarpGateToolStripMenuItem.Name = "IsTranswarpGateToolStripMenuItem"
        Me.IsTranswarpGateToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.IsTranswarpGateToolStripMenuItem.Text = "isTranswarpGate"
        '
        'WormholeToolStripMenuItem
        '
        Me.WormholeToolStripMenuItem.Name = "WormholeToolStripMenuItem"
        Me.WormholeToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.WormholeToolStripMenuItem.Text = "wormhole"
        '
        'OrbitTimeToolStripMenuItem
        '
        Me.OrbitTimeToolStripMenuItem.Name = "OrbitTimeToolStripMenuItem"
        Me.OrbitTimeToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.OrbitTimeToolStripMenuItem.Text = "orbitTime"
        '
        'MoveBelowCombatAreaToolStripMenuItem
        '
        Me.MoveBelowCombatAreaToolStripMenuItem.Name = "MoveBelowCombatAreaToolStripMenuItem"
        Me.MoveBelowCombatAreaToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.MoveBelowCombatAreaToolStripMenuItem.Text = "moveBelowCombatArea"
        '
        'DistanceBelowGridToolStripMenuItem
        '
        Me.DistanceBelowGridToolStripMenuItem.Name = "DistanceBelowGridToolStripMenuItem"
        Me.DistanceBelowGridToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.DistanceBelowGridToolStripMenuItem.Text = "distanceBelowGrid"
        '
        'AddToPlannerToolStripMenuItem
        '
        Me.AddToPlannerToolStripMenuItem.Name = "AddToPlannerToolStripMenuItem"
        Me.AddToPlannerToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.AddToPlannerToolStripMenuItem.Text = "addToPlanner"
        '
        'DirectorRadiusScaleToolStripMenuItem
        '
        Me.DirectorRadiusScaleToolStripMenuItem.Name = "DirectorRadiusScaleToolStripMenuItem"
        Me.DirectorRadiusScaleToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.DirectorRadiusScaleToolStripMenuItem.Text = "directorRadiusScale"
        '
        'DetectRangeToolStripMenuItem
        '
        Me.DetectRangeToolStripMenuItem.Name = "DetectRangeToolStripMenuItem"
        Me.DetectRangeToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.DetectRangeToolStripMenuItem.Text = "detectRange"
        '
        'FootprintBuffersToolStripMenuItem
        '
        Me.FootprintBuffersToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FootprintBufferToolStripMenuItem, Me.EastBufferToolStripMenuItem, Me.WestBufferToolStripMenuItem, Me.NorthBufferToolStripMenuItem, Me.SouthBufferToolStripMenuItem})
        Me.FootprintBuffersToolStripMenuItem.Name = "FootprintBuffersToolStripMenuItem"
        Me.FootprintBuffersToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.FootprintBuffersToolStripMenuItem.Text = "footprintBuffers"
        '
        'FootprintBufferToolStripMenuItem
        '
        Me.FootprintBufferToolStripMenuItem.Name = "FootprintBufferToolStripMenuItem"
        Me.FootprintBufferToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.FootprintBufferToolStripMenuItem.Text = "footprintBuffer"
        '
        'EastBufferToolStripMenuItem
        '
        Me.EastBufferToolStripMenuItem.Name = "EastBufferToolStripMenuItem"
        Me.EastBufferToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.EastBufferToolStripMenuItem.Text = "eastBuffer"
        '
        'WestBufferToolStripMenuItem
        '
        Me.WestBufferToolStripMenuItem.Name = "WestBufferToolStripMenuItem"
        Me.WestBufferToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.WestBufferToolStripMenuItem.Text = "westBuffer"
        '
        'NorthBufferToolStripMenuItem
        '
        Me.NorthBufferToolStripMenuItem.Name = "NorthBufferToolStripMenuItem"
        Me.NorthBufferToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.NorthBufferToolStripMenuItem.Text = "northBuffer"
        '
        'SouthBufferToolStripMenuItem
        '
        Me.SouthBufferToolStripMenuItem.Name = "SouthBufferToolStripMenuItem"
        Me.SouthBufferToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.SouthBufferToolStripMenuItem.Text = "southBuffer"
        '
        'RepairOptionsToolStripMenuItem
        '
        Me.RepairOptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RepairRateToolStripMenuItem, Me.RecrewRateToolStripMenuItem, Me.RepairFacilityToolStripMenuItem, Me.RepairHardpointToolStripMenuItem, Me.RepairAnimationToolStripMenuItem, Me.RepairSideToolStripMenuItem, Me.DecommissionFacilityToolStripMenuItem, Me.DilithiumRecyclingFractionToolStripMenuItem, Me.MetalRecyclingFractionToolStripMenuItem})
        Me.RepairOptionsToolStripMenuItem.Name = "RepairOptionsToolStripMenuItem"
        Me.RepairOptionsToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.RepairOptionsToolStripMenuItem.Text = "Repair Options"
        '
        'RepairRateToolStripMenuItem
        '
        Me.RepairRateToolStripMenuItem.Name = "RepairRateToolStripMenuItem"
        Me.RepairRateToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.RepairRateToolStripMenuItem.Text = "repairRate"
        '
        'RecrewRateToolStripMenuItem
        '
        Me.RecrewRateToolStripMenuItem.Name = "RecrewRateToolStripMenuItem"
        Me.RecrewRateToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.RecrewRateToolStripMenuItem.Text = "recrewRate"
        '
        'RepairFacilityToolStripMenuItem
        '
        Me.RepairFacilityToolStripMenuItem.Name = "RepairFacilityToolStripMenuItem"
        Me.RepairFacilityToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.RepairFacilityToolStripMenuItem.Text = "repairFacility"
        '
        'RepairHardpointToolStripMenuItem
        '
        Me.RepairHardpointToolStripMenuItem.Name = "RepairHardpointToolStripMenuItem"
        Me.RepairHardpointToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.RepairHardpointToolStripMenuItem.Text = "repairHardpoint"
        '
        'RepairAnimationToolStripMenuItem
        '
        Me.RepairAnimationToolStripMenuItem.Name = "RepairAnimationToolStripMenuItem"
        Me.RepairAnimationToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.RepairAnimationToolStripMenuItem.Text = "repairAnimation"
        '
        'RepairSideToolStripMenuItem
        '
        Me.RepairSideToolStripMenuItem.Name = "RepairSideToolStripMenuItem"
        Me.RepairSideToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.RepairSideToolStripMenuItem.Text = "repairSide"
        '
        'DecommissionFacilityToolStripMenuItem
        '
        Me.DecommissionFacilityToolStripMenuItem.Name = "DecommissionFacilityToolStripMenuItem"
        Me.DecommissionFacilityToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.DecommissionFacilityToolStripMenuItem.Text = "decommissionFacility"
        '
        'DilithiumRecyclingFractionToolStripMenuItem
        '
        Me.DilithiumRecyclingFractionToolStripMenuItem.Name = "DilithiumRecyclingFractionToolStripMenuItem"
        Me.DilithiumRecyclingFractionToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.DilithiumRecyclingFractionToolStripMenuItem.Text = "dilithiumRecyclingFraction"
        '
        'MetalRecyclingFractionToolStripMenuItem
        '
        Me.MetalRecyclingFractionToolStripMenuItem.Name = "MetalRecyclingFractionToolStripMenuItem"
        Me.MetalRecyclingFractionToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.MetalRecyclingFractionToolStripMenuItem.Text = "metalRecyclingFraction"
        '
        'PlanetOptionsToolStripMenuItem
        '
        Me.PlanetOptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IsColonizableToolStripMenuItem, Me.RequiresTerraformToolStripMenuItem, Me.MaxPopulationToolStripMenuItem, Me.MaximumCrewToolStripMenuItem1, Me.MaxCrewGainToolStripMenuItem, Me.CivilianPopulationModifierToolStripMenuItem, Me.AmbientSoundToolStripMenuItem, Me.AmbientMinimumDistanceToolStripMenuItem, Me.AmbientMaximumDistanceToolStripMenuItem, Me.AmbientMinimumFactorToolStripMenuItem, Me.AmbientMaximumFactorToolStripMenuItem, Me.ResourceToolStripMenuItem, Me.TurbulenceToolStripMenuItem, Me.GroundDistanceToolStripMenuItem, Me.GroundTextureNameToolStripMenuItem, Me.AtmosphereTextureNameToolStripMenuItem, Me.MapIconToolStripMenuItem, Me.HitPointsToolStripMenuItem, Me.HitPercentToolStripMenuItem})
        Me.PlanetOptionsToolStripMenuItem.Name = "PlanetOptionsToolStripMenuItem"
        Me.PlanetOptionsToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.PlanetOptionsToolStripMenuItem.Text = "Planet Options"
        '
        'IsColonizableToolStripMenuItem
        '
        Me.IsColonizableToolStripMenuItem.Name = "IsColonizableToolStripMenuItem"
        Me.IsColonizableToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.IsColonizableToolStripMenuItem.Text = "isColonizable"
        '
        'RequiresTerraformToolStripMenuItem
        '
        Me.RequiresTerraformToolStripMenuItem.Name = "RequiresTerraformToolStripMenuItem"
        Me.RequiresTerraformToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.RequiresTerraformToolStripMenuItem.Text = "requiresTerraform"
        '
        'MaxPopulationToolStripMenuItem
        '
        Me.MaxPopulationToolStripMenuItem.Name = "MaxPopulationToolStripMenuItem"
        Me.MaxPopulationToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.MaxPopulationToolStripMenuItem.Text = "maxPopulation"
        '
        'MaximumCrewToolStripMenuItem1
        '
        Me.MaximumCrewToolStripMenuItem1.Name = "MaximumCrewToolStripMenuItem1"
        Me.MaximumCrewToolStripMenuItem1.Size = New System.Drawing.Size(208, 22)
        Me.MaximumCrewToolStripMenuItem1.Text = "maximumCrew"
        '
        'MaxCrewGainToolStripMenuItem
        '
        Me.MaxCrewGainToolStripMenuItem.Name = "MaxCrewGainToolStripMenuItem"
        Me.MaxCrewGainToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.MaxCrewGainToolStripMenuItem.Text = "maxCrewGain"
        '
        'CivilianPopulationModifierToolStripMenuItem
        '
        Me.CivilianPopulationModifierToolStripMenuItem.Name = "CivilianPopulationModifierToolStripMenuItem"
        Me.CivilianPopulationModifierToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.CivilianPopulationModifierToolStripMenuItem.Text = "civilianPopulationModifier"
        '
        'AmbientSoundToolStripMenuItem
        '
        Me.AmbientSoundToolStripMenuItem.Name = "AmbientSoundToolStripMenuItem"
        Me.AmbientSoundToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.AmbientSoundToolStripMenuItem.Text = "ambientSound"
        '
        'AmbientMinimumDistanceToolStripMenuItem
        '
        Me.AmbientMinimumDistanceToolStripMenuItem.Name = "AmbientMinimumDistanceToolStripMenuItem"
        Me.AmbientMinimumDistanceToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.AmbientMinimumDistanceToolStripMenuItem.Text = "ambientMinimumDistance"
        '
        'AmbientMaximumDistanceToolStripMenuItem
        '
        Me.AmbientMaximumDistanceToolStripMenuItem.Name = "AmbientMaximumDistanceToolStripMenuItem"
        Me.AmbientMaximumDistanceToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.AmbientMaximumDistanceToolStripMenuItem.Text = "ambientMaximumDistance"
        '
        'AmbientMinimumFactorToolStripMenuItem
        '
        Me.AmbientMinimumFactorToolStripMenuItem.Name = "AmbientMinimumFactorToolStripMenuItem"
        Me.AmbientMinimumFactorToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.AmbientMinimumFactorToolStripMenuItem.Text = "ambientMinimumFactor"
        '
        'AmbientMaximumFactorToolStripMenuItem
        '
        Me.AmbientMaximumFactorToolStripMenuItem.Name = "AmbientMaximumFactorToolStripMenuItem"
        Me.AmbientMaximumFactorToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.AmbientMaximumFactorToolStripMenuItem.Text = "ambientMaximumFactor"
        '
        'ResourceToolStripMenuItem
        '
        Me.ResourceToolStripMenuItem.Name = "ResourceToolStripMenuItem"
        Me.ResourceToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.ResourceToolStripMenuItem.Text = "resource"
        '
        'TurbulenceToolStripMenuItem
        '
        Me.TurbulenceToolStripMenuItem.Name = "TurbulenceToolStripMenuItem"
        Me.TurbulenceToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.TurbulenceToolStripMenuItem.Text = "turbulence"
        '
        'GroundDistanceToolStripMenuItem
        '
        Me.GroundDistanceToolStripMenuItem.Name = "GroundDistanceToolStripMenuItem"
        Me.GroundDistanceToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.GroundDistanceToolStripMenuItem.Text = "groundDistance"
        '
        'GroundTextureNameToolStripMenuItem
        '
        Me.GroundTextureNameToolStripMenuItem.Name = "GroundTextureNameToolStripMenuItem"
        Me.GroundTextureNameToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.GroundTextureNameToolStripMenuItem.Text = "groundTextureName"
        '
        'AtmosphereTextureNameToolStripMenuItem
        '
        Me.AtmosphereTextureNameToolStripMenuItem.Name = "AtmosphereTextureNameToolStripMenuItem"
        Me.AtmosphereTextureNameToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.AtmosphereTextureNameToolStripMenuItem.Text = "atmosphereTextureName"
        '
        'MapIconToolStripMenuItem
        '
        Me.MapIconToolStripMenuItem.Name = "MapIconToolStripMenuItem"
        Me.MapIconToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.MapIconToolStripMenuItem.Text = "mapIcon"
        '
        'HitPointsToolStripMenuItem
        '
        Me.HitPointsToolStripMenuItem.Name = "HitPointsToolStripMenuItem"
        Me.HitPointsToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.HitPointsToolStripMenuItem.Text = "hitPoints"
        '
        'HitPercentToolStripMenuItem
        '
        Me.HitPercentToolStripMenuItem.Name = "HitPercentToolStripMenuItem"
        Me.HitPercentToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.HitPercentToolStripMenuItem.Text = "hitPercent"
        '
        'PhysicsToolStripMenuItem
        '
        Me.PhysicsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PhysicsToolStripMenuItem1, Me.PhysicsTypeToolStripMenuItem, Me.CombatSpeedToolStripMenuItem, Me.ImpulseSpeedToolStripMenuItem, Me.WarpSpeedToolStripMenuItem, Me.TooCloseToTurnToolStripMenuItem, Me.PathLeadDistanceToolStripMenuItem, Me.CombatPhysicsFileToolStripMenuItem, Me.IncludeToolStripMenuItem3})
        Me.PhysicsToolStripMenuItem.Name = "PhysicsToolStripMenuItem"
        Me.PhysicsToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.PhysicsToolStripMenuItem.Text = "Physics"
        '
        'PhysicsToolStripMenuItem1
        '
        Me.PhysicsToolStripMenuItem1.Name = "PhysicsToolStripMenuItem1"
        Me.PhysicsToolStripMenuItem1.Size = New System.Drawing.Size(171, 22)
        Me.PhysicsToolStripMenuItem1.Text = "physics"
        '
        'PhysicsTypeToolStripMenuItem
        '
        Me.PhysicsTypeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HoverToolStripMenuItem, Me.BorgToolStripMenuItem})
        Me.PhysicsTypeToolStripMenuItem.Name = "PhysicsTypeToolStripMenuItem"
        Me.PhysicsTypeToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.PhysicsTypeToolStripMenuItem.Text = "Physics Type"
        '
        'HoverToolStripMenuItem
        '
        Me.HoverToolStripMenuItem.Name = "HoverToolStripMenuItem"
        Me.HoverToolStripMenuItem.Size = New System.Drawing.Size(113, 22)
        Me.HoverToolStripMenuItem.Text = "hover"
        Me.HoverToolStripMenuItem.ToolTipText = "hover"""
        '
        'BorgToolStripMenuItem
        '
        Me.BorgToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BorgToolStripMenuItem1, Me.MaxRotationSpeedToolStripMenuItem, Me.TooSlowToTurnToolStripMenuItem, Me.FrontBackInertiaToolStripMenuItem, Me.BraccelControlStiffnessToolStripMenuItem, Me.RotationAccelerationToolStripMenuItem, Me.RotationStiffnessToolStripMenuItem})
        Me.BorgToolStripMenuItem.Name = "BorgToolStripMenuItem"
        Me.BorgToolStripMenuItem.Size = New System.Drawing.Size(113, 22)
        Me.BorgToolStripMenuItem.Text = "borg"
        '
        'BorgToolStripMenuItem1
        '
        Me.BorgToolStripMenuItem1.Name = "BorgToolStripMenuItem1"
        Me.BorgToolStripMenuItem1.Size = New System.Drawing.Size(196, 22)
        Me.BorgToolStripMenuItem1.Text = "borg"
        Me.BorgToolStripMenuItem1.ToolTipText = "borg"""
        '
        'MaxRotationSpeedToolStripMenuItem
        '
        Me.MaxRotationSpeedToolStripMenuItem.Name = "MaxRotationSpeedToolStripMenuItem"
        Me.MaxRotationSpeedToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.MaxRotationSpeedToolStripMenuItem.Text = "maxRotationSpeed"
        Me.MaxRotationSpeedToolStripMenuItem.ToolTipText = "rotation rate of borg ""spin"""
        '
        'TooSlowToTurnToolStripMenuItem
        '
        Me.TooSlowToTurnToolStripMenuItem.Name = "TooSlowToTurnToolStripMenuItem"
        Me.TooSlowToTurnToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.TooSlowToTurnToolStripMenuItem.Text = "tooSlowToTurn"
        Me.TooSlowToTurnToolStripMenuItem.ToolTipText = "When you're moving slower than this, stop rotating."
        '
        'FrontBackInertiaToolStripMenuItem
        '
        Me.FrontBackInertiaToolStripMenuItem.Name = "FrontBackInertiaToolStripMenuItem"
        Me.FrontBackInertiaToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.FrontBackInertiaToolStripMenuItem.Text = "frontBackInertia"
        '
        'BraccelControlStiffnessToolStripMenuItem
        '
        Me.BraccelControlStiffnessToolStripMenuItem.Name = "BraccelControlStiffnessToolStripMenuItem"
        Me.BraccelControlStiffnessToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.BraccelControlStiffnessToolStripMenuItem.Text = "braccelControlStiffness"
        '
        'RotationAccelerationToolStripMenuItem
        '
        Me.RotationAccelerationToolStripMenuItem.Name = "RotationAccelerationToolStripMenuItem"
        Me.RotationAccelerationToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.RotationAccelerationToolStripMenuItem.Text = "rotationAcceleration"
        '
        'RotationStiffnessToolStripMenuItem
        '
        Me.RotationStiffnessToolStripMenuItem.Name = "RotationStiffnessToolStripMenuItem"
        Me.RotationStiffnessToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.RotationStiffnessToolStripMenuItem.Text = "rotationStiffness"
        '
        'CombatSpeedToolStripMenuItem
        '
        Me.CombatSpeedToolStripMenuItem.Name = "CombatSpeedToolStripMenuItem"
        Me.CombatSpeedToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.CombatSpeedToolStripMenuItem.Text = "combatSpeed"
        '
        'ImpulseSpeedToolStripMenuItem
        '
        Me.ImpulseSpeedToolStripMenuItem.Name = "ImpulseSpeedToolStripMenuItem"
        Me.ImpulseSpeedToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.ImpulseSpeedToolStripMenuItem.Text = "impulseSpeed"
        '
        'WarpSpeedToolStripMenuItem
        '
        Me.WarpSpeedToolStripMenuItem.Name = "WarpSpeedToolStripMenuItem"
        Me.WarpSpeedToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.WarpSpeedToolStripMenuItem.Text = "warpSpeed"
        '
        'TooCloseToTurnToolStripMenuItem
        '
        Me.TooCloseToTurnToolStripMenuItem.Name = "TooCloseToTurnToolStripMenuItem"
        Me.TooCloseToTurnToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.TooCloseToTurnToolStripMenuItem.Text = "tooCloseToTurn"
        Me.TooCloseToTurnToolStripMenuItem.ToolTipText = "When we're moving, if we're closer to " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "our goal point than this, don't try to" & _
            " circle " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "around and hit it.  Just stay where you are."
        '
        'PathLeadDistanceToolStripMenuItem
        '
        Me.PathLeadDistanceToolStripMenuItem.Name = "PathLeadDistanceToolStripMenuItem"
        Me.PathLeadDistanceToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.PathLeadDistanceToolStripMenuItem.Text = "pathLeadDistance"
        Me.PathLeadDistanceToolStripMenuItem.ToolTipText = "When path following, we follow a point " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "on our path that's this far in front of " & _
            "us."
        '
        'CombatPhysicsFileToolStripMenuItem
        '
        Me.CombatPhysicsFileToolStripMenuItem.Name = "CombatPhysicsFileToolStripMenuItem"
        Me.CombatPhysicsFileToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.CombatPhysicsFileToolStripMenuItem.Text = "combatPhysicsFile"
        Me.CombatPhysicsFileToolStripMenuItem.ToolTipText = "COMBAT MODE FILE"
        '
        'IncludeToolStripMenuItem3
        '
        Me.IncludeToolStripMenuItem3.Name = "IncludeToolStripMenuItem3"
        Me.IncludeToolStripMenuItem3.Size = New System.Drawing.Size(171, 22)
        Me.IncludeToolStripMenuItem3.Text = "#include"
        '
        'AddQuoteMarkToolStripMenuItem
        '
        Me.AddQuoteMarkToolStripMenuItem.Name = "AddQuoteMarkToolStripMenuItem"
        Me.AddQuoteMarkToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.AddQuoteMarkToolStripMenuItem.Text = "Add Quote Mark"
        Me.AddQuoteMarkToolStripMenuItem.ToolTipText = """"
        '
        'AddSeperatorToolStripMenuItem
        '
        Me.AddSeperatorToolStripMenuItem.Name = "AddSeperatorToolStripMenuItem"
        Me.AddSeperatorToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.AddSeperatorToolStripMenuItem.Text = "Add Seperator"
        Me.AddSeperatorToolStripMenuItem.ToolTipText = "//******************"
        '
        'TechTreeToolStripMenuItem
        '
        Me.TechTreeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddBlankLineToolStripMenuItem, Me.AddSeperatorToolStripMenuItem1})
        Me.TechTreeToolStripMenuItem.Name = "TechTreeToolStripMenuItem"
        Me.TechTreeToolStripMenuItem.Size = New System.Drawing.Size(64, 20)
        Me.TechTreeToolStripMenuItem.Text = "TechTree"
        '
        'AddBlankLineToolStripMenuItem
        '
        Me.AddBlankLineToolStripMenuItem.Name = "AddBlankLineToolStripMenuItem"
        Me.AddBlankLineToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.AddBlankLineToolStripMenuItem.Text = "add Blank Line"
        Me.AddBlankLineToolStripMenuItem.ToolTipText = "*.odf  0"
        '
        'AddSeperatorToolStripMenuItem1
        '
        Me.AddSeperatorToolStripMenuItem1.Name = "AddSeperatorToolStripMenuItem1"
        Me.AddSeperatorToolStripMenuItem1.Size = New System.Drawing.Size(155, 22)
        Me.AddSeperatorToolStripMenuItem1.Text = "Add Seperator"
        Me.AddSeperatorToolStripMenuItem1.ToolTipText = "//**********************"
        '
        'SpriteToolStripMenuItem
        '
        Me.SpriteToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GUIGLOBALToolStripMenuItem, Me.EMITTERToolStripMenuItem, Me.SPRITESToolStripMenuItem, Me.TEXANIMToolStripMenuItem, Me.WEAPONToolStripMenuItem, Me.ANIMATIONToolStripMenuItem, Me.EXPLOSIONToolStripMenuItem, Me.DAMAGEToolStripMenuItem})
        Me.SpriteToolStripMenuItem.Name = "SpriteToolStripMenuItem"
        Me.SpriteToolStripMenuItem.Size = New System.Drawing.Size(47, 20)
        Me.SpriteToolStripMenuItem.Text = "Sprite"
        '
        'GUIGLOBALToolStripMenuItem
        '
        Me.GUIGLOBALToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BuildButtonLineToolStripMenuItem, Me.WireframeLinesToolStripMenuItem})
        Me.GUIGLOBALToolStripMenuItem.Name = "GUIGLOBALToolStripMenuItem"
        Me.GUIGLOBALToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.GUIGLOBALToolStripMenuItem.Text = "GUI_GLOBAL"
        '
        'BuildButtonLineToolStripMenuItem
        '
        Me.BuildButtonLineToolStripMenuItem.Name = "BuildButtonLineToolStripMenuItem"
        Me.BuildButtonLineToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.BuildButtonLineToolStripMenuItem.Text = "Build Button Line"
        '
        'WireframeLinesToolStripMenuItem
        '
        Me.WireframeLinesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Line1ToolStripMenuItem, Me.Line2ToolStripMenuItem, Me.Line3ToolStripMenuItem, Me.Line4ToolStripMenuItem, Me.Line5ToolStripMenuItem})
        Me.WireframeLinesToolStripMenuItem.Name = "WireframeLinesToolStripMenuItem"
        Me.WireframeLinesToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.WireframeLinesToolStripMenuItem.Text = "Wireframe Lines"
        '
        'Line1ToolStripMenuItem
        '
        Me.Line1ToolStripMenuItem.Name = "Line1ToolStripMenuItem"
        Me.Line1ToolStripMenuItem.Size = New System.Drawing.Size(113, 22)
        Me.Line1ToolStripMenuItem.Text = "Line 1"
        '
        'Line2ToolStripMenuItem
        '
        Me.Line2ToolStripMenuItem.Name = "Line2ToolStripMenuItem"
        Me.Line2ToolStripMenuItem.Size = New System.Drawing.Size(113, 22)
        Me.Line2ToolStripMenuItem.Text = "Line 2"
        '
        'Line3ToolStripMenuItem
        '
        Me.Line3ToolStripMenuItem.Name = "Line3ToolStripMenuItem"
        Me.Line3ToolStripMenuItem.Size = New System.Drawing.Size(113, 22)
        Me.Line3ToolStripMenuItem.Text = "Line 3"
        '
        'Line4ToolStripMenuItem
        '
        Me.Line4ToolStripMenuItem.Name = "Line4ToolStripMenuItem"
        Me.Line4ToolStripMenuItem.Size = New System.Drawing.Size(113, 22)
        Me.Line4ToolStripMenuItem.Text = "Line 4"
        '
        'Line5ToolStripMenuItem
        '
        Me.Line5ToolStripMenuItem.Name = "Line5ToolStripMenuItem"
        Me.Line5ToolStripMenuItem.Size = New System.Drawing.Size(113, 22)
        Me.Line5ToolStripMenuItem.Text = "Line 5"
        '
        'EMITTERToolStripMenuItem
        '
        Me.EMITTERToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SpritenodeToolStripMenuItem, Me.EmitterNodeToolStripMenuItem})
        Me.EMITTERToolStripMenuItem.Name = "EMITTERToolStripMenuItem"
        Me.EMITTERToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.EMITTERToolStripMenuItem.Text = "EMITTER"
        '
        'SpritenodeToolStripMenuItem
        '
        Me.SpritenodeToolStripMenuItem.Name = "SpritenodeToolStripMenuItem"
        Me.SpritenodeToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.SpritenodeToolStripMenuItem.Text = "sprite_node"
        '
        'EmitterNodeToolStripMenuItem
        '
        Me.EmitterNodeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EmitterToolStripMenuItem1, Me.TypeToolStripMenuItem, Me.PixelToolStripMenuItem, Me.SpriteToolStripMenuItem2, Me.ExpansionrateToolStripMenuItem, Me.FiringperiodToolStripMenuItem, Me.LifespanToolStripMenuItem1, Me.VelocityToolStripMenuItem, Me.SpreadangleToolStripMenuItem, Me.ParticlecountToolStripMenuItem, Me.CloudradiusToolStripMenuItem, Me.EndemitterToolStripMenuItem})
        Me.EmitterNodeToolStripMenuItem.Name = "EmitterNodeToolStripMenuItem"
        Me.EmitterNodeToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.EmitterNodeToolStripMenuItem.Text = "Emitter Node"
        '
        'EmitterToolStripMenuItem1
        '
        Me.EmitterToolStripMenuItem1.Name = "EmitterToolStripMenuItem1"
        Me.EmitterToolStripMenuItem1.Size = New System.Drawing.Size(160, 22)
        Me.EmitterToolStripMenuItem1.Text = "@emitter"
        '
        'TypeToolStripMenuItem
        '
        Me.TypeToolStripMenuItem.Name = "TypeToolStripMenuItem"
        Me.TypeToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.TypeToolStripMenuItem.Text = "type"
        '
        'PixelToolStripMenuItem
        '
        Me.PixelToolStripMenuItem.Name = "PixelToolStripMenuItem"
        Me.PixelToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.PixelToolStripMenuItem.Text = "pixel"
        '
        'SpriteToolStripMenuItem2
        '
        Me.SpriteToolStripMenuItem2.Name = "SpriteToolStripMenuItem2"
        Me.SpriteToolStripMenuItem2.Size = New System.Drawing.Size(160, 22)
        Me.SpriteToolStripMenuItem2.Text = "sprite"
        '
        'ExpansionrateToolStripMenuItem
        '
        Me.ExpansionrateToolStripMenuItem.Name = "ExpansionrateToolStripMenuItem"
        Me.ExpansionrateToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.ExpansionrateToolStripMenuItem.Text = "expansion_rate"
        '
        'FiringperiodToolStripMenuItem
        '
        Me.FiringperiodToolStripMenuItem.Name = "FiringperiodToolStripMenuItem"
        Me.FiringperiodToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.FiringperiodToolStripMenuItem.Text = "firing_period"
        '
        'LifespanToolStripMenuItem1
        '
        Me.LifespanToolStripMenuItem1.Name = "LifespanToolStripMenuItem1"
        Me.LifespanToolStripMenuItem1.Size = New System.Drawing.Size(160, 22)
        Me.LifespanToolStripMenuItem1.Text = "lifespan"
        '
        'VelocityToolStripMenuItem
        '
        Me.VelocityToolStripMenuItem.Name = "VelocityToolStripMenuItem"
        Me.VelocityToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.VelocityToolStripMenuItem.Text = "velocity"
        '
        'SpreadangleToolStripMenuItem
        '
        Me.SpreadangleToolStripMenuItem.Name = "SpreadangleToolStripMenuItem"
        Me.SpreadangleToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.SpreadangleToolStripMenuItem.Text = "spread_angle"
        '
        'ParticlecountToolStripMenuItem
        '
        Me.ParticlecountToolStripMenuItem.Name = "ParticlecountToolStripMenuItem"
        Me.ParticlecountToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.ParticlecountToolStripMenuItem.Text = "particle_count"
        '
        'CloudradiusToolStripMenuItem
        '
        Me.CloudradiusToolStripMenuItem.Name = "CloudradiusToolStripMenuItem"
        Me.CloudradiusToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.CloudradiusToolStripMenuItem.Text = "cloud_radius"
        '
        'EndemitterToolStripMenuItem
        '
        Me.EndemitterToolStripMenuItem.Name = "EndemitterToolStripMenuItem"
        Me.EndemitterToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.EndemitterToolStripMenuItem.Text = "@end_emitter"
        '
        'SPRITESToolStripMenuItem
        '
        Me.SPRITESToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SPRITEDEFINITIONSToolStripMenuItem, Me.SPRITENODEDEFINITIONSToolStripMenuItem, Me.SPRITENODEDEFINITIONSCONSTToolStripMenuItem})
        Me.SPRITESToolStripMenuItem.Name = "SPRITESToolStripMenuItem"
        Me.SPRITESToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.SPRITESToolStripMenuItem.Text = "LIGHTS"
        '
        'SPRITEDEFINITIONSToolStripMenuItem
        '
        Me.SPRITEDEFINITIONSToolStripMenuItem.Name = "SPRITEDEFINITIONSToolStripMenuItem"
        Me.SPRITEDEFINITIONSToolStripMenuItem.Size = New System.Drawing.Size(269, 22)
        Me.SPRITEDEFINITIONSToolStripMenuItem.Text = "SPRITE DEFINITIONS"
        '
        'SPRITENODEDEFINITIONSToolStripMenuItem
        '
        Me.SPRITENODEDEFINITIONSToolStripMenuItem.Name = "SPRITENODEDEFINITIONSToolStripMenuItem"
        Me.SPRITENODEDEFINITIONSToolStripMenuItem.Size = New System.Drawing.Size(269, 22)
        Me.SPRITENODEDEFINITIONSToolStripMenuItem.Text = "SPRITE NODE DEFINITIONS (STROBE)"
        '
        'SPRITENODEDEFINITIONSCONSTToolStripMenuItem
        '
        Me.SPRITENODEDEFINITIONSCONSTToolStripMenuItem.Name = "SPRITENODEDEFINITIONSCONSTToolStripMenuItem"
        Me.SPRITENODEDEFINITIONSCONSTToolStripMenuItem.Size = New System.Drawing.Size(269, 22)
        Me.SPRITENODEDEFINITIONSCONSTToolStripMenuItem.Text = "SPRITE NODE DEFINITIONS (CONST)"
        '
        'TEXANIMToolStripMenuItem
        '
        Me.TEXANIMToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AnimationToolStripMenuItem2, Me.OffsetToolStripMenuItem, Me.AutomaticallyGenerateKeyframesToolStripMenuItem, Me.AutoToolStripMenuItem, Me.KeyframesToolStripMenuItem})
        Me.TEXANIMToolStripMenuItem.Name = "TEXANIMToolStripMenuItem"
        Me.TEXANIMToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.TEXANIMToolStripMenuItem.Text = "TEX_ANIM"
        '
        'AnimationToolStripMenuItem2
        '
        Me.AnimationToolStripMenuItem2.Name = "AnimationToolStripMenuItem2"
        Me.AnimationToolStripMenuItem2.Size = New System.Drawing.Size(260, 22)
        Me.AnimationToolStripMenuItem2.Text = "@animation"
        '
        'OffsetToolStripMenuItem
        '
        Me.OffsetToolStripMenuItem.Name = "OffsetToolStripMenuItem"
        Me.OffsetToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.OffsetToolStripMenuItem.Text = "offset"
        '
        'AutomaticallyGenerateKeyframesToolStripMenuItem
        '
        Me.AutomaticallyGenerateKeyframesToolStripMenuItem.Name = "AutomaticallyGenerateKeyframesToolStripMenuItem"
        Me.AutomaticallyGenerateKeyframesToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.AutomaticallyGenerateKeyframesToolStripMenuItem.Text = "# Automatically generate keyframes"
        '
        'AutoToolStripMenuItem
        '
        Me.AutoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AutosquareToolStripMenuItem, Me.AutorowToolStripMenuItem, Me.AutocolumnToolStripMenuItem, Me.AutoscalarToolStripMenuItem})
        Me.AutoToolStripMenuItem.Name = "AutoToolStripMenuItem"
        Me.AutoToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.AutoToolStripMenuItem.Text = "@auto"
        '
        'AutosquareToolStripMenuItem
        '
        Me.AutosquareToolStripMenuItem.Name = "AutosquareToolStripMenuItem"
        Me.AutosquareToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.AutosquareToolStripMenuItem.Text = "@auto=square"
        '
        'AutorowToolStripMenuItem
        '
        Me.AutorowToolStripMenuItem.Name = "AutorowToolStripMenuItem"
        Me.AutorowToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.AutorowToolStripMenuItem.Text = "@auto=row"
        '
        'AutocolumnToolStripMenuItem
        '
        Me.AutocolumnToolStripMenuItem.Name = "AutocolumnToolStripMenuItem"

    End Sub

End Class
