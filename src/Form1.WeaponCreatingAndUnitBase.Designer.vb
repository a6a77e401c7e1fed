Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'UballobjToolStripMenuItem
        '
        Me.UballobjToolStripMenuItem.Text = "u_ball_obj"
        Me.UballobjToolStripMenuItem.ToolTipText = "ULTRITIUM OBJECT - Used to define the map " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "object crea" & _
            "ted by the ultritium burst. This map " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "object is typically another weapon."
        '
        'ComputerHackingToolStripMenuItem
        '
        Me.ComputerHackingToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ClairvoyanceToolStripMenuItem, Me.CvoyantLinkToolStripMenuItem, Me.NanitesordnanceToolStripMenuItem, Me.OverrideToolStripMenuItem})
        Me.ComputerHackingToolStripMenuItem.Name = "ComputerHackingToolStripMenuItem"
        Me.ComputerHackingToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.ComputerHackingToolStripMenuItem.Text = "Computer Hacking"
        '
        'ClairvoyanceToolStripMenuItem
        '
        Me.ClairvoyanceToolStripMenuItem.Name = "ClairvoyanceToolStripMenuItem"
        Me.ClairvoyanceToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.ClairvoyanceToolStripMenuItem.Text = "clairvoyance"
        Me.ClairvoyanceToolStripMenuItem.ToolTipText = "SPRITE ORDNANCE - Psionic clairvoyance allows " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "vessels from Spec" & _
            "ies 8472 to access enemy  vessels' " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "sensors. It could also be used in a ""computer " & _
            "hack"" weapon. "
        '
        'CvoyantLinkToolStripMenuItem
        '
        Me.CvoyantLinkToolStripMenuItem.Name = "CvoyantLinkToolStripMenuItem"
        Me.CvoyantLinkToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.CvoyantLinkToolStripMenuItem.Text = "CvoyantLink"
        Me.CvoyantLinkToolStripMenuItem.ToolTipText = "SPRITE ORDNANCE - The clairvoyant link is " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "basically a longer last" & _
            "ing, tracking version of  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the 8472 Clairvoyance. "
        '
        'NanitesordnanceToolStripMenuItem
        '
        Me.NanitesordnanceToolStripMenuItem.Name = "NanitesordnanceToolStripMenuItem"
        Me.NanitesordnanceToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.NanitesordnanceToolStripMenuItem.Text = "nanitesordnance"
        Me.NanitesordnanceToolStripMenuItem.ToolTipText = "NANITES ORDNANCE - The means by which " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the Borg convey attack nani" & _
            "tes, since it has to " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "hit a  target after all."
        '
        'OverrideToolStripMenuItem
        '
        Me.OverrideToolStripMenuItem.Name = "OverrideToolStripMenuItem"
        Me.OverrideToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.OverrideToolStripMenuItem.Text = "override"
        Me.OverrideToolStripMenuItem.ToolTipText = "This powerful classLabel gives the ability " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(in stock, to the Borg" & _
            " Diamond) to temporarily  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "override the ship's computers and make the t" & _
            "arget " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "vessel respond to your commands instead. "
        '
        'TranportationToolStripMenuItem
        '
        Me.TranportationToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TransriftToolStripMenuItem, Me.TransRiftWeaponToolStripMenuItem, Me.TranswarpconduitToolStripMenuItem, Me.TranswarpdriveToolStripMenuItem, Me.WormholegenToolStripMenuItem})
        Me.TranportationToolStripMenuItem.Name = "TranportationToolStripMenuItem"
        Me.TranportationToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.TranportationToolStripMenuItem.Text = "Tranportation"
        '
        'TransriftToolStripMenuItem
        '
        Me.TransriftToolStripMenuItem.Name = "TransriftToolStripMenuItem"
        Me.TransriftToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.TransriftToolStripMenuItem.Text = "trans_rift"
        Me.TransriftToolStripMenuItem.ToolTipText = "RIFT MAKER - Opens the transient rift " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "so that Species 8472 vessels can" & _
            " traverse it."
        '
        'TransRiftWeaponToolStripMenuItem
        '
        Me.TransRiftWeaponToolStripMenuItem.Name = "TransRiftWeaponToolStripMenuItem"
        Me.TransRiftWeaponToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.TransRiftWeaponToolStripMenuItem.Text = "transRiftWeapon"
        Me.TransRiftWeaponToolStripMenuItem.ToolTipText = "RIFT WEAPON - Enables the creation " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of a transient rift at a de" & _
            "signated location."
        '
        'TranswarpconduitToolStripMenuItem
        '
        Me.TranswarpconduitToolStripMenuItem.Name = "TranswarpconduitToolStripMenuItem"
        Me.TranswarpconduitToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.TranswarpconduitToolStripMenuItem.Text = "transwarpconduit"
        Me.TranswarpconduitToolStripMenuItem.ToolTipText = "TRANSWARP WEAPON - Used to target a location " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "from which th" & _
            "e transwarp conduit is opened."
        '
        'TranswarpdriveToolStripMenuItem
        '
        Me.TranswarpdriveToolStripMenuItem.Name = "TranswarpdriveToolStripMenuItem"
        Me.TranswarpdriveToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.TranswarpdriveToolStripMenuItem.Text = "transwarpdrive"
        Me.TranswarpdriveToolStripMenuItem.ToolTipText = "TRANSWARP DRIVE - Found aboard Borg assimilators, the transwarp " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "drive cov" & _
            "ers distances in an instant. Uses a .SOD effect in firing. "
        '
        'WormholegenToolStripMenuItem
        '
        Me.WormholegenToolStripMenuItem.Name = "WormholegenToolStripMenuItem"
        Me.WormholegenToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.WormholegenToolStripMenuItem.Text = "wormholegen"
        Me.WormholegenToolStripMenuItem.ToolTipText = "WORMHOLE MAKER - Creates the wormhole " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(or transwarp conduit) used t" & _
            "o rapidly cross maps."
        '
        'SupersToolStripMenuItem
        '
        Me.SupersToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BlackholecreatorToolStripMenuItem, Me.RepulsionwaveToolStripMenuItem, Me.TemporalToolStripMenuItem1})
        Me.SupersToolStripMenuItem.Name = "SupersToolStripMenuItem"
        Me.SupersToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.SupersToolStripMenuItem.Text = "SuperWeapons"
        '
        'BlackholecreatorToolStripMenuItem
        '
        Me.BlackholecreatorToolStripMenuItem.Name = "BlackholecreatorToolStripMenuItem"
        Me.BlackholecreatorToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.BlackholecreatorToolStripMenuItem.Text = "blackholecreator"
        Me.BlackholecreatorToolStripMenuItem.ToolTipText = ".SOD ORDNANCE - Used on the Romulan Phoenix " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "class suicide-ship, this " & _
            "weapon can also be  adapted " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to serve as a battering-ram weapon. "
        '
        'RepulsionwaveToolStripMenuItem
        '
        Me.RepulsionwaveToolStripMenuItem.Name = "RepulsionwaveToolStripMenuItem"
        Me.RepulsionwaveToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.RepulsionwaveToolStripMenuItem.Text = "repulsionwave"
        Me.RepulsionwaveToolStripMenuItem.ToolTipText = "SPRITE ORDNANCE - The subspace shockwave of the " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Klingon Jach'Eng cl" & _
            "ass starship is a  wave-based, nasty" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " weapon that destroys as it expands. "
        '
        'TemporalToolStripMenuItem1
        '
        Me.TemporalToolStripMenuItem1.Name = "TemporalToolStripMenuItem1"
        Me.TemporalToolStripMenuItem1.Size = New System.Drawing.Size(164, 22)
        Me.TemporalToolStripMenuItem1.Text = "temporal"
        Me.TemporalToolStripMenuItem1.ToolTipText = ".SOD ORDNANCE - Stops the normal flow of time " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in and around targets, ma" & _
            "king them highly susceptible " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to an assault. Found on the Federatio" & _
            "n Temporal Research " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Station in the stock game."
        '
        'ShockwaveClasslabelsToolStripMenuItem
        '
        Me.ShockwaveClasslabelsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ShockwavexplodeToolStripMenuItem, Me.FireballexplodeToolStripMenuItem, Me.OmegaexplodeToolStripMenuItem})
        Me.ShockwaveClasslabelsToolStripMenuItem.Name = "ShockwaveClasslabelsToolStripMenuItem"
        Me.ShockwaveClasslabelsToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.ShockwaveClasslabelsToolStripMenuItem.Text = "Shockwave Classlabels"
        '
        'ShockwavexplodeToolStripMenuItem
        '
        Me.ShockwavexplodeToolStripMenuItem.Name = "ShockwavexplodeToolStripMenuItem"
        Me.ShockwavexplodeToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.ShockwavexplodeToolStripMenuItem.Text = "shockwavexplode"
        Me.ShockwavexplodeToolStripMenuItem.ToolTipText = "shockwavexplode = """
        '
        'FireballexplodeToolStripMenuItem
        '
        Me.FireballexplodeToolStripMenuItem.Name = "FireballexplodeToolStripMenuItem"
        Me.FireballexplodeToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.FireballexplodeToolStripMenuItem.Text = "fireballexplode"
        Me.FireballexplodeToolStripMenuItem.ToolTipText = "freballexplode = """
        '
        'OmegaexplodeToolStripMenuItem
        '
        Me.OmegaexplodeToolStripMenuItem.Name = "OmegaexplodeToolStripMenuItem"
        Me.OmegaexplodeToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.OmegaexplodeToolStripMenuItem.Text = "omegaexplode"
        Me.OmegaexplodeToolStripMenuItem.ToolTipText = "omegaexplode = """
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(218, 6)
        '
        'ClasslabelToolStripMenuItem2
        '
        Me.ClasslabelToolStripMenuItem2.Name = "ClasslabelToolStripMenuItem2"
        Me.ClasslabelToolStripMenuItem2.Size = New System.Drawing.Size(221, 22)
        Me.ClasslabelToolStripMenuItem2.Text = "classLabel"
        Me.ClasslabelToolStripMenuItem2.ToolTipText = "classLabel = """
        '
        'CannonToolStripMenuItem
        '
        Me.CannonToolStripMenuItem.Name = "CannonToolStripMenuItem"
        Me.CannonToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.CannonToolStripMenuItem.Text = "cannon"
        Me.CannonToolStripMenuItem.ToolTipText = "cannon"""
        '
        'AreaCannonToolStripMenuItem
        '
        Me.AreaCannonToolStripMenuItem.Name = "AreaCannonToolStripMenuItem"
        Me.AreaCannonToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.AreaCannonToolStripMenuItem.Text = "areacannon"
        Me.AreaCannonToolStripMenuItem.ToolTipText = "areacannon"""
        '
        'LauncherToolStripMenuItem
        '
        Me.LauncherToolStripMenuItem.Name = "LauncherToolStripMenuItem"
        Me.LauncherToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.LauncherToolStripMenuItem.Text = "launcher"
        Me.LauncherToolStripMenuItem.ToolTipText = "launcher"""
        '
        'AreamissileToolStripMenuItem
        '
        Me.AreamissileToolStripMenuItem.Name = "AreamissileToolStripMenuItem"
        Me.AreamissileToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.AreamissileToolStripMenuItem.Text = "areamissile"
        Me.AreamissileToolStripMenuItem.ToolTipText = "areamissile"""
        '
        'ToggleweaponToolStripMenuItem
        '
        Me.ToggleweaponToolStripMenuItem.Name = "ToggleweaponToolStripMenuItem"
        Me.ToggleweaponToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.ToggleweaponToolStripMenuItem.Text = "toggleweapon"
        Me.ToggleweaponToolStripMenuItem.ToolTipText = "toggleweapon"""
        '
        'PhaserToolStripMenuItem1
        '
        Me.PhaserToolStripMenuItem1.Name = "PhaserToolStripMenuItem1"
        Me.PhaserToolStripMenuItem1.Size = New System.Drawing.Size(221, 22)
        Me.PhaserToolStripMenuItem1.Text = "phaser"
        Me.PhaserToolStripMenuItem1.ToolTipText = "phaser"""
        '
        'PhotontorpedoToolStripMenuItem
        '
        Me.PhotontorpedoToolStripMenuItem.Name = "PhotontorpedoToolStripMenuItem"
        Me.PhotontorpedoToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.PhotontorpedoToolStripMenuItem.Text = "photontorpedo"
        Me.PhotontorpedoToolStripMenuItem.ToolTipText = "photontorpedo"""
        '
        'PphaserToolStripMenuItem
        '
        Me.PphaserToolStripMenuItem.Name = "PphaserToolStripMenuItem"
        Me.PphaserToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.PphaserToolStripMenuItem.Text = "pphaser"
        Me.PphaserToolStripMenuItem.ToolTipText = "pphaser"""
        '
        'IncludeToolStripMenuItem2
        '
        Me.IncludeToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IncludeToolStripMenuItem4, Me.PhaserToolStripMenuItem, Me.PhotonToolStripMenuItem, Me.PulseToolStripMenuItem, Me.PlaseroToolStripMenuItem, Me.PhotonoodfToolStripMenuItem, Me.PulseoodfToolStripMenuItem})
        Me.IncludeToolStripMenuItem2.Name = "IncludeToolStripMenuItem2"
        Me.IncludeToolStripMenuItem2.Size = New System.Drawing.Size(173, 22)
        Me.IncludeToolStripMenuItem2.Text = "#include"
        '
        'IncludeToolStripMenuItem4
        '
        Me.IncludeToolStripMenuItem4.Name = "IncludeToolStripMenuItem4"
        Me.IncludeToolStripMenuItem4.Size = New System.Drawing.Size(145, 22)
        Me.IncludeToolStripMenuItem4.Text = "#include"
        '
        'PhaserToolStripMenuItem
        '
        Me.PhaserToolStripMenuItem.Name = "PhaserToolStripMenuItem"
        Me.PhaserToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.PhaserToolStripMenuItem.Text = "phaser.odf"
        '
        'PhotonToolStripMenuItem
        '
        Me.PhotonToolStripMenuItem.Name = "PhotonToolStripMenuItem"
        Me.PhotonToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.PhotonToolStripMenuItem.Text = "photon.odf"
        '
        'PulseToolStripMenuItem
        '
        Me.PulseToolStripMenuItem.Name = "PulseToolStripMenuItem"
        Me.PulseToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.PulseToolStripMenuItem.Text = "pulse.odf"
        '
        'PlaseroToolStripMenuItem
        '
        Me.PlaseroToolStripMenuItem.Name = "PlaseroToolStripMenuItem"
        Me.PlaseroToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.PlaseroToolStripMenuItem.Text = "phasero.odf"
        '
        'PhotonoodfToolStripMenuItem
        '
        Me.PhotonoodfToolStripMenuItem.Name = "PhotonoodfToolStripMenuItem"
        Me.PhotonoodfToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.PhotonoodfToolStripMenuItem.Text = "photono.odf"
        '
        'PulseoodfToolStripMenuItem
        '
        Me.PulseoodfToolStripMenuItem.Name = "PulseoodfToolStripMenuItem"
        Me.PulseoodfToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.PulseoodfToolStripMenuItem.Text = "pulseo.odf"
        '
        'HitMidifierToolStripMenuItem
        '
        Me.HitMidifierToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ImpulseToHitModifierToolStripMenuItem, Me.StopToHitModifierToolStripMenuItem, Me.ToHitImpulseModifierToolStripMenuItem, Me.ToHitStopModifierToolStripMenuItem})
        Me.HitMidifierToolStripMenuItem.Name = "HitMidifierToolStripMenuItem"
        Me.HitMidifierToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.HitMidifierToolStripMenuItem.Text = "hitModifier"
        '
        'ImpulseToHitModifierToolStripMenuItem
        '
        Me.ImpulseToHitModifierToolStripMenuItem.Name = "ImpulseToHitModifierToolStripMenuItem"
        Me.ImpulseToHitModifierToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.ImpulseToHitModifierToolStripMenuItem.Text = "impulseToHitModifier"
        Me.ImpulseToHitModifierToolStripMenuItem.ToolTipText = "impulseToHitModifier = "
        '
        'StopToHitModifierToolStripMenuItem
        '
        Me.StopToHitModifierToolStripMenuItem.Name = "StopToHitModifierToolStripMenuItem"
        Me.StopToHitModifierToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.StopToHitModifierToolStripMenuItem.Text = "stopToHitModifier"
        Me.StopToHitModifierToolStripMenuItem.ToolTipText = "stopToHitModifier = "
        '
        'ToHitImpulseModifierToolStripMenuItem
        '
        Me.ToHitImpulseModifierToolStripMenuItem.Name = "ToHitImpulseModifierToolStripMenuItem"
        Me.ToHitImpulseModifierToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.ToHitImpulseModifierToolStripMenuItem.Text = "toHitImpulseModifier"
        Me.ToHitImpulseModifierToolStripMenuItem.ToolTipText = "toHitImpulseModifier = "
        '
        'ToHitStopModifierToolStripMenuItem
        '
        Me.ToHitStopModifierToolStripMenuItem.Name = "ToHitStopModifierToolStripMenuItem"
        Me.ToHitStopModifierToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.ToHitStopModifierToolStripMenuItem.Text = "toHitStopModifier"
        Me.ToHitStopModifierToolStripMenuItem.ToolTipText = "toHitStopModifier = "
        '
        'FireSoundToolStripMenuItem
        '
        Me.FireSoundToolStripMenuItem.Name = "FireSoundToolStripMenuItem"
        Me.FireSoundToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.FireSoundToolStripMenuItem.Text = "fireSound"
        Me.FireSoundToolStripMenuItem.ToolTipText = "fireSound = """
        '
        'HitChanceToolStripMenuItem
        '
        Me.HitChanceToolStripMenuItem.Name = "HitChanceToolStripMenuItem"
        Me.HitChanceToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.HitChanceToolStripMenuItem.Text = "hitChance"
        Me.HitChanceToolStripMenuItem.ToolTipText = "hitChance = "
        '
        'RangeToolStripMenuItem
        '
        Me.RangeToolStripMenuItem.Name = "RangeToolStripMenuItem"
        Me.RangeToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.RangeToolStripMenuItem.Text = "range"
        Me.RangeToolStripMenuItem.ToolTipText = "range = "
        '
        'ShotDelayToolStripMenuItem
        '
        Me.ShotDelayToolStripMenuItem.Name = "ShotDelayToolStripMenuItem"
        Me.ShotDelayToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.ShotDelayToolStripMenuItem.Text = "shotDelay"
        Me.ShotDelayToolStripMenuItem.ToolTipText = "shotDelay = "
        '
        'OrdNameToolStripMenuItem
        '
        Me.OrdNameToolStripMenuItem.Name = "OrdNameToolStripMenuItem"
        Me.OrdNameToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.OrdNameToolStripMenuItem.Text = "ordName"
        Me.OrdNameToolStripMenuItem.ToolTipText = "ordName = """
        '
        'WpnNameToolStripMenuItem
        '
        Me.WpnNameToolStripMenuItem.Name = "WpnNameToolStripMenuItem"
        Me.WpnNameToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.WpnNameToolStripMenuItem.Text = "wpnName"
        Me.WpnNameToolStripMenuItem.ToolTipText = "wpnName = """
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(170, 6)
        '
        'OrdSpecificToolStripMenuItem
        '
        Me.OrdSpecificToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DamageBaseToolStripMenuItem, Me.DamageVarianceToolStripMenuItem, Me.DamageThresholdToolStripMenuItem})
        Me.OrdSpecificToolStripMenuItem.Name = "OrdSpecificToolStripMenuItem"
        Me.OrdSpecificToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.OrdSpecificToolStripMenuItem.Text = "Damage Specific"
        '
        'DamageBaseToolStripMenuItem
        '
        Me.DamageBaseToolStripMenuItem.Name = "DamageBaseToolStripMenuItem"
        Me.DamageBaseToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.DamageBaseToolStripMenuItem.Text = "damageBase"
        Me.DamageBaseToolStripMenuItem.ToolTipText = "damageBase = "
        '
        'DamageVarianceToolStripMenuItem
        '
        Me.DamageVarianceToolStripMenuItem.Name = "DamageVarianceToolStripMenuItem"
        Me.DamageVarianceToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.DamageVarianceToolStripMenuItem.Text = "damageVariance"
        Me.DamageVarianceToolStripMenuItem.ToolTipText = "damageVariance = "
        '
        'DamageThresholdToolStripMenuItem
        '
        Me.DamageThresholdToolStripMenuItem.Name = "DamageThresholdToolStripMenuItem"
        Me.DamageThresholdToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.DamageThresholdToolStripMenuItem.Text = "damageThreshold"
        Me.DamageThresholdToolStripMenuItem.ToolTipText = "damageThreshold = "
        '
        'CrewModifierToolStripMenuItem1
        '
        Me.CrewModifierToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ShieldCrewModifierToolStripMenuItem, Me.HullCrewModifierToolStripMenuItem})
        Me.CrewModifierToolStripMenuItem1.Name = "CrewModifierToolStripMenuItem1"
        Me.CrewModifierToolStripMenuItem1.Size = New System.Drawing.Size(173, 22)
        Me.CrewModifierToolStripMenuItem1.Text = "crewModifier"
        '
        'ShieldCrewModifierToolStripMenuItem
        '
        Me.ShieldCrewModifierToolStripMenuItem.Name = "ShieldCrewModifierToolStripMenuItem"
        Me.ShieldCrewModifierToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.ShieldCrewModifierToolStripMenuItem.Text = "shieldCrewModifier"
        Me.ShieldCrewModifierToolStripMenuItem.ToolTipText = "shieldCrewModifier = "
        '
        'HullCrewModifierToolStripMenuItem
        '
        Me.HullCrewModifierToolStripMenuItem.Name = "HullCrewModifierToolStripMenuItem"
        Me.HullCrewModifierToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.HullCrewModifierToolStripMenuItem.Text = "hullCrewModifier"
        Me.HullCrewModifierToolStripMenuItem.ToolTipText = "hullCrewModifier = "
        '
        'LightSpecificToolStripMenuItem
        '
        Me.LightSpecificToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LightColorToolStripMenuItem, Me.LightFalloffStartToolStripMenuItem, Me.LightFalloffRangeToolStripMenuItem})
        Me.LightSpecificToolStripMenuItem.Name = "LightSpecificToolStripMenuItem"
        Me.LightSpecificToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.LightSpecificToolStripMenuItem.Text = "Light Specific"
        '
        'LightColorToolStripMenuItem
        '
        Me.LightColorToolStripMenuItem.Name = "LightColorToolStripMenuItem"
        Me.LightColorToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.LightColorToolStripMenuItem.Text = "lightColor"
        Me.LightColorToolStripMenuItem.ToolTipText = "lightColor = *.* *.* *.*"
        '
        'LightFalloffStartToolStripMenuItem
        '
        Me.LightFalloffStartToolStripMenuItem.Name = "LightFalloffStartToolStripMenuItem"
        Me.LightFalloffStartToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.LightFalloffStartToolStripMenuItem.Text = "lightFalloffStart"
        Me.LightFalloffStartToolStripMenuItem.ToolTipText = "lightFalloffStart"
        '
        'LightFalloffRangeToolStripMenuItem
        '
        Me.LightFalloffRangeToolStripMenuItem.Name = "LightFalloffRangeToolStripMenuItem"
        Me.LightFalloffRangeToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.LightFalloffRangeToolStripMenuItem.Text = "lightFalloffRange"
        Me.LightFalloffRangeToolStripMenuItem.ToolTipText = "lightFalloffRange"
        '
        'LifeSpanToolStripMenuItem
        '
        Me.LifeSpanToolStripMenuItem.Name = "LifeSpanToolStripMenuItem"
        Me.LifeSpanToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.LifeSpanToolStripMenuItem.Text = "lifeSpan"
        Me.LifeSpanToolStripMenuItem.ToolTipText = "lifeSpan = "
        '
        'ShotSpeedToolStripMenuItem
        '
        Me.ShotSpeedToolStripMenuItem.Name = "ShotSpeedToolStripMenuItem"
        Me.ShotSpeedToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.ShotSpeedToolStripMenuItem.Text = "shotSpeed"
        Me.ShotSpeedToolStripMenuItem.ToolTipText = "shotSpeed = "
        '
        'SpriteToolStripMenuItem1
        '
        Me.SpriteToolStripMenuItem1.Name = "SpriteToolStripMenuItem1"
        Me.SpriteToolStripMenuItem1.Size = New System.Drawing.Size(173, 22)
        Me.SpriteToolStripMenuItem1.Text = "Sprite"
        Me.SpriteToolStripMenuItem1.ToolTipText = "Sprite = """
        '
        'ShotColorToolStripMenuItem
        '
        Me.ShotColorToolStripMenuItem.Name = "ShotColorToolStripMenuItem"
        Me.ShotColorToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.ShotColorToolStripMenuItem.Text = "shotColor"
        Me.ShotColorToolStripMenuItem.ToolTipText = "shotColor = "
        '
        'RadiusToolStripMenuItem
        '
        Me.RadiusToolStripMenuItem.Name = "RadiusToolStripMenuItem"
        Me.RadiusToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.RadiusToolStripMenuItem.Text = "Radius"
        Me.RadiusToolStripMenuItem.ToolTipText = "Radius = "
        '
        'SpriteDurationToolStripMenuItem
        '
        Me.SpriteDurationToolStripMenuItem.Name = "SpriteDurationToolStripMenuItem"
        Me.SpriteDurationToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.SpriteDurationToolStripMenuItem.Text = "spriteDuration"
        Me.SpriteDurationToolStripMenuItem.ToolTipText = "spriteDuration = "
        '
        'LengthToolStripMenuItem
        '
        Me.LengthToolStripMenuItem.Name = "LengthToolStripMenuItem"
        Me.LengthToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.LengthToolStripMenuItem.Text = "Length"
        Me.LengthToolStripMenuItem.ToolTipText = "Length = "
        '
        'SpecialEnergyCostToolStripMenuItem
        '
        Me.SpecialEnergyCostToolStripMenuItem.Name = "SpecialEnergyCostToolStripMenuItem"
        Me.SpecialEnergyCostToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.SpecialEnergyCostToolStripMenuItem.Text = "specialEnergyCost"
        Me.SpecialEnergyCostToolStripMenuItem.ToolTipText = "specialEnergyCost = "
        '
        'UnitBaseCodeToolStripMenuItem
        '
        Me.UnitBaseCodeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ClasslabelToolStripMenuItem, Me.SoundsToolStripMenuItem, Me.ContextSensitiveMenusToolStripMenuItem, Me.FreighterSpecificToolStripMenuItem, Me.ShipclassToolStripMenuItem1, Me.AvoidanceClassToolStripMenuItem, Me.CanAttackPlanetsToolStripMenuItem, Me.PhysicsFileToolStripMenuItem, Me.TrekPhysicsFileToolStripMenuItem, Me.FireballToolStripMenuItem, Me.ShipTypeToolStripMenuItem, Me.KeymapLabelToolStripMenuItem, Me.AiNameToolStripMenuItem, Me.MmaxResourceToolStripMenuItem, Me.ColonistsToolStripMenuItem, Me.CanOnlyAttackPlanetsToolStripMenuItem, Me.BoardingPartyStrengthToolStripMenuItem, Me.SelfDestructToolStripMenuItem1, Me.RecyclesInPlaceToolStripMenuItem})
        Me.UnitBaseCodeToolStripMenuItem.Name = "UnitBaseCodeToolStripMenuItem"
        Me.UnitBaseCodeToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.UnitBaseCodeToolStripMenuItem.Text = "Unit Base Code"
        '
        'ClasslabelToolStripMenuItem
        '
        Me.ClasslabelToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ClassLabelToolStripMenuItem1, Me.CargoshipodfToolStripMenuItem, Me.CraftodfToolStripMenuItem, Me.ColonyodfToolStripMenuItem, Me.ConstructionrigodfToolStripMenuItem, Me.EvolverodfToolStripMenuItem, Me.FreighterodfToolStripMenuItem, Me.MinearrayToolStripMenuItem, Me.MiningodfToolStripMenuItem, Me.PminingodfToolStripMenuItem, Me.PlanetodfToolStripMenuItem, Me.PlanetshieldodfToolStripMenuItem, Me.PododfToolStripMenuItem1, Me.RepairShipodfToolStripMenuItem, Me.ResearchodfToolStripMenuItem, Me.ScavengerodfToolStripMenuItem, Me.SensorodfToolStripMenuItem, Me.ShipyardodfToolStripMenuItem, Me.StarbaseodfToolStripMenuItem, Me.TradingstationToolStripMenuItem, Me.UpgradeToolStripMenuItem})
        Me.ClasslabelToolStripMenuItem.Name = "ClasslabelToolStripMenuItem"
        Me.ClasslabelToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.ClasslabelToolStripMenuItem.Text = "classlabel"
        '
        'ClassLabelToolStripMenuItem1
        '
        Me.ClassLabelToolStripMenuItem1.Name = "ClassLabelToolStripMenuItem1"
        Me.ClassLabelToolStripMenuItem1.Size = New System.Drawing.Size(158, 22)
        Me.ClassLabelToolStripMenuItem1.Text = "ClassLabel"
        Me.ClassLabelToolStripMenuItem1.ToolTipText = "classlabel = """
        '
        'CargoshipodfToolStripMenuItem
        '
        Me.CargoshipodfToolStripMenuItem.Name = "CargoshipodfToolStripMenuItem"
        Me.CargoshipodfToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.CargoshipodfToolStripMenuItem.Text = "cargo_ship"
        '
        'CraftodfToolStripMenuItem
        '
        Me.CraftodfToolStripMenuItem.Name = "CraftodfToolStripMenuItem"
        Me.CraftodfToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.CraftodfToolStripMenuItem.Text = "craft"
        '
        'ColonyodfToolStripMenuItem
        '
        Me.ColonyodfToolStripMenuItem.Name = "ColonyodfToolStripMenuItem"
        Me.ColonyodfToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.ColonyodfToolStripMenuItem.Text = "colony"
        '
        'ConstructionrigodfToolStripMenuItem
        '
        Me.ConstructionrigodfToolStripMenuItem.Name = "ConstructionrigodfToolStripMenuItem"
        Me.ConstructionrigodfToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.ConstructionrigodfToolStripMenuItem.Text = "constructionrig"
        '
        'EvolverodfToolStripMenuItem
        '
        Me.EvolverodfToolStripMenuItem.Name = "EvolverodfToolStripMenuItem"
        Me.EvolverodfToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.EvolverodfToolStripMenuItem.Text = "evolver"
        '
        'FreighterodfToolStripMenuItem
        '
        Me.FreighterodfToolStripMenuItem.Name = "FreighterodfToolStripMenuItem"
        Me.FreighterodfToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.FreighterodfToolStripMenuItem.Text = "freighter"
        '
        'MinearrayToolStripMenuItem
        '
        Me.MinearrayToolStripMenuItem.Name = "MinearrayToolStripMenuItem"
        Me.MinearrayToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.MinearrayToolStripMenuItem.Text = "minearray"
        '
        'MiningodfToolStripMenuItem
        '
        Me.MiningodfToolStripMenuItem.Name = "MiningodfToolStripMenuItem"
        Me.MiningodfToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.MiningodfToolStripMenuItem.Text = "mining"
        '
        'PminingodfToolStripMenuItem
        '
        Me.PminingodfToolStripMenuItem.Name = "PminingodfToolStripMenuItem"
        Me.PminingodfToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.PminingodfToolStripMenuItem.Text = "p_mining"
        '
        'PlanetodfToolStripMenuItem
        '
        Me.PlanetodfToolStripMenuItem.Name = "PlanetodfToolStripMenuItem"
        Me.PlanetodfToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.PlanetodfToolStripMenuItem.Text = "planet"
        '
        'PlanetshieldodfToolStripMenuItem
        '
        Me.PlanetshieldodfToolStripMenuItem.Name = "PlanetshieldodfToolStripMenuItem"
        Me.PlanetshieldodfToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.PlanetshieldodfToolStripMenuItem.Text = "planet_shield"
        '
        'PododfToolStripMenuItem1
        '
        Me.PododfToolStripMenuItem1.Name = "PododfToolStripMenuItem1"
        Me.PododfToolStripMenuItem1.Size = New System.Drawing.Size(158, 22)
        Me.PododfToolStripMenuItem1.Text = "pod"
        '
        'RepairShipodfToolStripMenuItem
        '
        Me.RepairShipodfToolStripMenuItem.Name = "RepairShipodfToolStripMenuItem"
        Me.RepairShipodfToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.RepairShipodfToolStripMenuItem.Text = "RepairShip"
        '
        'ResearchodfToolStripMenuItem
        '
        Me.ResearchodfToolStripMenuItem.Name = "ResearchodfToolStripMenuItem"
        Me.ResearchodfToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.ResearchodfToolStripMenuItem.Text = "research"
        '
        'ScavengerodfToolStripMenuItem
        '
        Me.ScavengerodfToolStripMenuItem.Name = "ScavengerodfToolStripMenuItem"
        Me.ScavengerodfToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.ScavengerodfToolStripMenuItem.Text = "scavenger"
        '
        'SensorodfToolStripMenuItem
        '
        Me.SensorodfToolStripMenuItem.Name = "SensorodfToolStripMenuItem"
        Me.SensorodfToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.SensorodfToolStripMenuItem.Text = "sensor"
        '
        'ShipyardodfToolStripMenuItem
        '
        Me.ShipyardodfToolStripMenuItem.Name = "ShipyardodfToolStripMenuItem"
        Me.ShipyardodfToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.ShipyardodfToolStripMenuItem.Text = "shipyard"
        '
        'StarbaseodfToolStripMenuItem
        '
        Me.StarbaseodfToolStripMenuItem.Name = "StarbaseodfToolStripMenuItem"
        Me.StarbaseodfToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.StarbaseodfToolStripMenuItem.Text = "starbase"
        '
        'TradingstationToolStripMenuItem
        '
        Me.TradingstationToolStripMenuItem.Name = "TradingstationToolStripMenuItem"
        Me.TradingstationToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.TradingstationToolStripMenuItem.Text = "trading_station"
        '
        'UpgradeToolStripMenuItem
        '
        Me.UpgradeToolStripMenuItem.Name = "UpgradeToolStripMenuItem"
        Me.UpgradeToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.UpgradeToolStripMenuItem.Text = "upgrade"
        '
        'SoundsToolStripMenuItem
        '
        Me.SoundsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EventSelectToolStripMenuItem, Me.EventAcknowledgeToolStripMenuItem, Me.EventAttackToolStripMenuItem, Me.EventStopToolStripMenuItem, Me.EventMoveToolStripMenuItem, Me.EventRepairToolStripMenuItem})
        Me.SoundsToolStripMenuItem.Name = "SoundsToolStripMenuItem"
        Me.SoundsToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.SoundsToolStripMenuItem.Text = "sounds"
        '
        'EventSelectToolStripMenuItem
        '
        Me.EventSelectToolStripMenuItem.Name = "EventSelectToolStripMenuItem"
        Me.EventSelectToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.EventSelectToolStripMenuItem.Text = "eventSelect"
        '
        'EventAcknowledgeToolStripMenuItem
        '
        Me.EventAcknowledgeToolStripMenuItem.Name = "EventAcknowledgeToolStripMenuItem"
        Me.EventAcknowledgeToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.EventAcknowledgeToolStripMenuItem.Text = "eventAcknowledge"
        '
        'EventAttackToolStripMenuItem
        '
        Me.EventAttackToolStripMenuItem.Name = "EventAttackToolStripMenuItem"
        Me.EventAttackToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.EventAttackToolStripMenuItem.Text = "eventAttack"
        '
        'EventStopToolStripMenuItem
        '
        Me.EventStopToolStripMenuItem.Name = "EventStopToolStripMenuItem"
        Me.EventStopToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.EventStopToolStripMenuItem.Text = "eventStop"
        '
        'EventMoveToolStripMenuItem
        '
        Me.EventMoveToolStripMenuItem.Name = "EventMoveToolStripMenuItem"
        Me.EventMoveToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.EventMoveToolStripMenuItem.Text = "eventMove"
        '
        'EventRepairToolStripMenuItem
        '
        Me.EventRepairToolStripMenuItem.Name = "EventRepairToolStripMenuItem"
        Me.EventRepairToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.EventRepairToolStripMenuItem.Text = "eventRepair"
        '
        'ContextSensitiveMenusToolStripMenuItem
        '
        Me.ContextSensitiveMenusToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AlertToolStripMenuItem, Me.CombatToolStripMenuItem, Me.TansporterToolStripMenuItem, Me.FacilityToolStripMenuItem, Me.BuildershipToolStripMenuItem, Me.ShipToolStripMenuItem, Me.IsstarbaseToolStripMenuItem, Me.SHOWMOVEMENTAUTONOMYToolStripMenuItem, Me.SHOWSWAUTONOMYToolStripMenuItem, Me.CanrepairToolStripMenuItem, Me.CansanddToolStripMenuItem, Me.CanexploreToolStripMenuItem, Me.MinerToolStripMenuItem, Me.HashitpointsToolStripMenuItem, Me.HascrewToolStripMenuItem, Me.CangaurdToolStripMenuItem, Me.AlwaysRecomputeRallyPointToolStripMenuItem, Me.MinerToolStripMenuItem1, Me.ScoutToolStripMenuItem, Me.AssaultToolStripMenuItem, Me.CanattackToolStripMenuItem, Me.DefaultGreenAlertToolStripMenuItem, Me.MaxExtraWeaponsToolStripMenuItem, Me.MissileDetonatorToolStripMenuItem, Me.CargoshipToolStripMenuItem, Me.ColonyshipToolStripMenuItem, Me.RepairshipToolStripMenuItem, Me.RecyclerToolStripMenuItem})
        Me.ContextSensitiveMenusToolStripMenuItem.Name = "ContextSensitiveMenusToolStripMenuItem"
        Me.ContextSensitiveMenusToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.ContextSensitiveMenusToolStripMenuItem.Text = "Context Sensitive Menus"
        '
        'AlertToolStripMenuItem
        '
        Me.AlertToolStripMenuItem.Name = "AlertToolStripMenuItem"
        Me.AlertToolStripMenuItem.Size = New System.Drawing.Size(240, 22)
        Me.AlertToolStripMenuItem.Text = "Alert"
        '
        'CombatToolStripMenuItem
        '
        Me.CombatToolStripMenuItem.Name = "CombatToolStripMenuItem"
        Me.CombatToolStripMenuItem.Size = New System.Drawing.Size(240, 22)
        Me.CombatToolStripMenuItem.Text = "Combat"
        '
        'TansporterToolStripMenuItem
        '
        Me.TansporterToolStripMenuItem.Name = "TansporterToolStripMenuItem"
        Me.TansporterToolStripMenuItem.Size = New System.Drawing.Size(240, 22)
        Me.TansporterToolStripMenuItem.Text = "tansporter"
        '
        'FacilityToolStripMenuItem
        '
        Me.FacilityToolStripMenuItem.Name = "FacilityToolStripMenuItem"
        Me.FacilityToolStripMenuItem.Size = New System.Drawing.Size(240, 22)
        Me.FacilityToolStripMenuItem.Text = "facility"
        '
        'BuildershipToolStripMenuItem
        '
        Me.BuildershipToolStripMenuItem.Name = "BuildershipToolStripMenuItem"
        Me.BuildershipToolStripMenuItem.Size = New System.Drawing.Size(240, 22)
        Me.BuildershipToolStripMenuItem.Text = "builder_ship"
        '
        'ShipToolStripMenuItem
        '
        Me.ShipToolStripMenuItem.Name = "ShipToolStripMenuItem"
        Me.ShipToolStripMenuItem.Size = New System.Drawing.Size(240, 22)
        Me.ShipToolStripMenuItem.Text = "ship"
        '
        'IsstarbaseToolStripMenuItem
        '
        Me.IsstarbaseToolStripMenuItem.Name = "IsstarbaseToolStripMenuItem"
        Me.IsstarbaseToolStripMenuItem.Size = New System.Drawing.Size(240, 22)
        Me.IsstarbaseToolStripMenuItem.Text = "is_starbase"
        '
        'SHOWMOVEMENTAUTONOMYToolStripMenuItem
        '
        Me.SHOWMOVEMENTAUTONOMYToolStripMenuItem.Name = "SHOWMOVEMENTAUTONOMYToolStripMenuItem"
        Me.SHOWMOVEMENTAUTONOMYToolStripMenuItem.Size = New System.Drawing.Size(240, 22)
        Me.SHOWMOVEMENTAUTONOMYToolStripMenuItem.Text = "SHOW_MOVEMENT_AUTONOMY"
        '
        'SHOWSWAUTONOMYToolStripMenuItem
        '
        Me.SHOWSWAUTONOMYToolStripMenuItem.Name = "SHOWSWAUTONOMYToolStripMenuItem"
        Me.SHOWSWAUTONOMYToolStripMenuItem.Size = New System.Drawing.Size(240, 22)
        Me.SHOWSWAUTONOMYToolStripMenuItem.Text = "SHOW_SW_AUTONOMY"
        '
        'CanrepairToolStripMenuItem
        '
        Me.CanrepairToolStripMenuItem.Name = "CanrepairToolStripMenuItem"
        Me.CanrepairToolStripMenuItem.Size = New System.Drawing.Size(240, 22)
        Me.CanrepairToolStripMenuItem.Text = "can_repair"
        '
        'CansanddToolStripMenuItem
        '
        Me.CansanddToolStripMenuItem.Name = "CansanddToolStripMenuItem"
        Me.CansanddToolStripMenuItem.Size = New System.Drawing.Size(240, 22)
        Me.CansanddToolStripMenuItem.Text = "can_sandd"
        '
        'CanexploreToolStripMenuItem
        '
        Me.CanexploreToolStripMenuItem.Name = "CanexploreToolStripMenuItem"
        Me.CanexploreToolStripMenuItem.Size = New System.Drawing.Size(240, 22)
        Me.CanexploreToolStripMenuItem.Text = "can_explore"
        '
        'MinerToolStripMenuItem
        '
        Me.MinerToolStripMenuItem.Name = "MinerToolStripMenuItem"
        Me.MinerToolStripMenuItem.Size = New System.Drawing.Size(240, 22)
        Me.MinerToolStripMenuItem.Text = "miner"
        '
        'HashitpointsToolStripMenuItem
        '
        Me.HashitpointsToolStripMenuItem.Name = "HashitpointsToolStripMenuItem"
        Me.HashitpointsToolStripMenuItem.Size = New System.Drawing.Size(240, 22)
        Me.HashitpointsToolStripMenuItem.Text = "has_hitpoints"
        '
        'HascrewToolStripMenuItem
        '
        Me.HascrewToolStripMenuItem.Name = "HascrewToolStripMenuItem"
        Me.HascrewToolStripMenuItem.Size = New System.Drawing.Size(240, 22)
        Me.HascrewToolStripMenuItem.Text = "has_crew"
        '
        'CangaurdToolStripMenuItem
        '
        Me.CangaurdToolStripMenuItem.Name = "CangaurdToolStripMenuItem"
        Me.CangaurdToolStripMenuItem.Size = New System.Drawing.Size(240, 22)
        Me.CangaurdToolStripMenuItem.Text = "can_guard"
        Me.CangaurdToolStripMenuItem.ToolTipText = "can_guard = "
        '
        'AlwaysRecomputeRallyPointToolStripMenuItem
        '
        Me.AlwaysRecomputeRallyPointToolStripMenuItem.Name = "AlwaysRecomputeRallyPointToolStripMenuItem"
        Me.AlwaysRecomputeRallyPointToolStripMenuItem.Size = New System.Drawing.Size(240, 22)
        Me.AlwaysRecomputeRallyPointToolStripMenuItem.Text = "alwaysRecomputeRallyPoint"
        Me.AlwaysRecomputeRallyPointToolStripMenuItem.ToolTipText = "alwaysRecomputeRallyPoint = "
        '
        'MinerToolStripMenuItem1
        '
        Me.MinerToolStripMenuItem1.Name = "MinerToolStripMenuItem1"
        Me.MinerToolStripMenuItem1.Size = New System.Drawing.Size(240, 22)
        Me.MinerToolStripMenuItem1.Text = "miner"
        Me.MinerToolStripMenuItem1.ToolTipText = "miner = "
        '
        'ScoutToolStripMenuItem
        '
        Me.ScoutToolStripMenuItem.Name = "ScoutToolStripMenuItem"
        Me.ScoutToolStripMenuItem.Size = New System.Drawing.Size(240, 22)
        Me.ScoutToolStripMenuItem.Text = "scout"
        '
        'AssaultToolStripMenuItem
        '
        Me.AssaultToolStripMenuItem.Name = "AssaultToolStripMenuItem"
        Me.AssaultToolStripMenuItem.Size = New System.Drawing.Size(240, 22)
        Me.AssaultToolStripMenuItem.Text = "assault"
        '
        'CanattackToolStripMenuItem
        '
        Me.CanattackToolStripMenuItem.Name = "CanattackToolStripMenuItem"
        Me.CanattackToolStripMenuItem.Size = New System.Drawing.Size(240, 22)
        Me.CanattackToolStripMenuItem.Text = "canAttack"
        '
        'DefaultGreenAlertToolStripMenuItem
        '
        Me.DefaultGreenAlertToolStripMenuItem.Name = "DefaultGreenAlertToolStripMenuItem"
        Me.DefaultGreenAlertToolStripMenuItem.Size = New System.Drawing.Size(240, 22)
        Me.DefaultGreenAlertToolStripMenuItem.Text = "defaultGreenAlert"
        '
        'MaxExtraWeaponsToolStripMenuItem
        '
        Me.MaxExtraWeaponsToolStripMenuItem.Name = "MaxExtraWeaponsToolStripMenuItem"
        Me.MaxExtraWeaponsToolStripMenuItem.Size = New System.Drawing.Size(240, 22)
        Me.MaxExtraWeaponsToolStripMenuItem.Text = "maxExtraWeapons"
        '
        'MissileDetonatorToolStripMenuItem
        '
        Me.MissileDetonatorToolStripMenuItem.Name = "MissileDetonatorToolStripMenuItem"
        Me.MissileDetonatorToolStripMenuItem.Size = New System.Drawing.Size(240, 22)
        Me.MissileDetonatorToolStripMenuItem.Text = "missileDetonator"
        '
        'CargoshipToolStripMenuItem
        '
        Me.CargoshipToolStripMenuItem.Name = "CargoshipToolStripMenuItem"
        Me.CargoshipToolStripMenuItem.Size = New System.Drawing.Size(240, 22)
        Me.CargoshipToolStripMenuItem.Text = "cargo_ship"
        '
        'ColonyshipToolStripMenuItem
        '
        Me.ColonyshipToolStripMenuItem.Name = "ColonyshipToolStripMenuItem"
        Me.ColonyshipToolStripMenuItem.Size = New System.Drawing.Size(240, 22)
        Me.ColonyshipToolStripMenuItem.Text = "colony_ship"
        '
        'RepairshipToolStripMenuItem
        '
        Me.RepairshipToolStripMenuItem.Name = "RepairshipToolStripMenuItem"
        Me.RepairshipToolStripMenuItem.Size = New System.Drawing.Size(240, 22)
        Me.RepairshipToolStripMenuItem.Text = "repair_ship"
        '
        'RecyclerToolStripMenuItem
        '
        Me.RecyclerToolStripMenuItem.Name = "RecyclerToolStripMenuItem"
        Me.RecyclerToolStripMenuItem.Size = New System.Drawing.Size(240, 22)
        Me.RecyclerToolStripMenuItem.Text = "recycler"
        '
        'FreighterSpecificToolStripMenuItem
        '
        Me.FreighterSpecificToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ResourcesCanHandleToolStripMenuItem, Me.MaxDilithiumToolStripMenuItem, Me.MaxMetalToolStripMenuItem, Me.MaxLatinumToolStripMenuItem, Me.MaxBiomatterToolStripMenuItem, Me.DilithiumTransferRateToolStripMenuItem1, Me.MetalTransferRateToolStripMenuItem1, Me.LatinumTransferRateToolStripMenuItem, Me.BiomatterTransferRateToolStripMenuItem1, Me.LatinumsprayhardpointToolStripMenuItem, Me.SpeedFractionCarryingLatinumToolStripMenuItem, Me.ExplosionUnitsPerLatinumToolStripMenuItem})
        Me.FreighterSpecificToolStripMenuItem.Name = "FreighterSpecificToolStripMenuItem"
        Me.FreighterSpecificToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.FreighterSpecificToolStripMenuItem.Text = "FreighterSpecific"
        '
        'ResourcesCanHandleToolStripMenuItem
        '
        Me.ResourcesCanHandleToolStripMenuItem.Name = "ResourcesCanHandleToolStripMenuItem"
        Me.ResourcesCanHandleToolStripMenuItem.Size = New System.Drawing.Size(231, 22)
        Me.ResourcesCanHandleToolStripMenuItem.Text = "resourcesCanHandle"
        '
        'MaxDilithiumToolStripMenuItem
        '
        Me.MaxDilithiumToolStripMenuItem.Name = "MaxDilithiumToolStripMenuItem"
        Me.MaxDilithiumToolStripMenuItem.Size = New System.Drawing.Size(231, 22)
        Me.MaxDilithiumToolStripMenuItem.Text = "maxDilithium"
        '
        'MaxMetalToolStripMenuItem
        '
        Me.MaxMetalToolStripMenuItem.Name = "MaxMetalToolStripMenuItem"
        Me.MaxMetalToolStripMenuItem.Size = New System.Drawing.Size(231, 22)
        Me.MaxMetalToolStripMenuItem.Text = "maxMetal"
        '
        'MaxLatinumToolStripMenuItem
        '
        Me.MaxLatinumToolStripMenuItem.Name = "MaxLatinumToolStripMenuItem"
        Me.MaxLatinumToolStripMenuItem.Size = New System.Drawing.Size(231, 22)
        Me.MaxLatinumToolStripMenuItem.Text = "maxLatinum"
        '
        'MaxBiomatterToolStripMenuItem
        '
        Me.MaxBiomatterToolStripMenuItem.Name = "MaxBiomatterToolStripMenuItem"
        Me.MaxBiomatterToolStripMenuItem.Size = New System.Drawing.Size(231, 22)
        Me.MaxBiomatterToolStripMenuItem.Text = "maxBiomatter"
        '
        'DilithiumTransferRateToolStripMenuItem1
        '
        Me.DilithiumTransferRateToolStripMenuItem1.Name = "DilithiumTransferRateToolStripMenuItem1"
        Me.DilithiumTransferRateToolStripMenuItem1.Size = New System.Drawing.Size(231, 22)
        Me.DilithiumTransferRateToolStripMenuItem1.Text = "dilithiumTransferRate"
        '
        'MetalTransferRateToolStripMenuItem1
        '
        Me.MetalTransferRateToolStripMenuItem1.Name = "MetalTransferRateToolStripMenuItem1"
        Me.MetalTransferRateToolStripMenuItem1.Size = New System.Drawing.Size(231, 22)
        Me.MetalTransferRateToolStripMenuItem1.Text = "metalTransferRate"
        '
        'LatinumTransferRateToolStripMenuItem
        '
        Me.LatinumTransferRateToolStripMenuItem.Name = "LatinumTransferRateToolStripMenuItem"
        Me.LatinumTransferRateToolStripMenuItem.Size = New System.Drawing.Size(231, 22)
        Me.LatinumTransferRateToolStripMenuItem.Text = "latinumTransferRate"
        '
        'BiomatterTransferRateToolStripMenuItem1
        '
        Me.BiomatterTransferRateToolStripMenuItem1.Name = "BiomatterTransferRateToolStripMenuItem1"
        Me.BiomatterTransferRateToolStripMenuItem1.Size = New System.Drawing.Size(231, 22)
        Me.BiomatterTransferRateToolStripMenuItem1.Text = "biomatterTransferRate"
        '
        'LatinumsprayhardpointToolStripMenuItem
        '
        Me.LatinumsprayhardpointToolStripMenuItem.Name = "LatinumsprayhardpointToolStripMenuItem"
        Me.LatinumsprayhardpointToolStripMenuItem.Size = New System.Drawing.Size(231, 22)
        Me.LatinumsprayhardpointToolStripMenuItem.Text = "latinum_spray_hardpoint"
        '
        'SpeedFractionCarryingLatinumToolStripMenuItem
        '
        Me.SpeedFractionCarryingLatinumToolStripMenuItem.Name = "SpeedFractionCarryingLatinumToolStripMenuItem"
        Me.SpeedFractionCarryingLatinumToolStripMenuItem.Size = New System.Drawing.Size(231, 22)
        Me.SpeedFractionCarryingLatinumToolStripMenuItem.Text = "speedFractionCarryingLatinum"
        '
        'ExplosionUnitsPerLatinumToolStripMenuItem
        '
        Me.ExplosionUnitsPerLatinumToolStripMenuItem.Name = "ExplosionUnitsPerLatinumToolStripMenuItem"
        Me.ExplosionUnitsPerLatinumToolStripMenuItem.Size = New System.Drawing.Size(231, 22)
        Me.ExplosionUnitsPerLatinumToolStripMenuItem.Text = "explosionUnitsPerLatinum"
        '
        'ShipclassToolStripMenuItem1
        '
        Me.ShipclassToolStripMenuItem1.Name = "ShipclassToolStripMenuItem1"
        Me.ShipclassToolStripMenuItem1.Size = New System.Drawing.Size(204, 22)
        Me.ShipclassToolStripMenuItem1.Text = "shipclass"
        Me.ShipclassToolStripMenuItem1.ToolTipText = "shipclass = "
        '
        'AvoidanceClassToolStripMenuItem
        '
        Me.AvoidanceClassToolStripMenuItem.Name = "AvoidanceClassToolStripMenuItem"
        Me.AvoidanceClassToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.AvoidanceClassToolStripMenuItem.Text = "avoidanceClass"
        Me.AvoidanceClassToolStripMenuItem.ToolTipText = "avoidanceClass = "
        '
        'CanAttackPlanetsToolStripMenuItem
        '
        Me.CanAttackPlanetsToolStripMenuItem.Name = "CanAttackPlanetsToolStripMenuItem"
        Me.CanAttackPlanetsToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.CanAttackPlanetsToolStripMenuItem.Text = "canAttackPlanets"
        Me.CanAttackPlanetsToolStripMenuItem.ToolTipText = "canAttackPlanets = "
        '
        'PhysicsFileToolStripMenuItem
        '
        Me.PhysicsFileToolStripMenuItem.Name = "PhysicsFileToolStripMenuItem"
        Me.PhysicsFileToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.PhysicsFileToolStripMenuItem.Text = "physicsFile"
        Me.PhysicsFileToolStripMenuItem.ToolTipText = "physicsFile = """
        '
        'TrekPhysicsFileToolStripMenuItem
        '
        Me.TrekPhysicsFileToolStripMenuItem.Name = "TrekPhysicsFileToolStripMenuItem"
        Me.TrekPhysicsFileToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.TrekPhysicsFileToolStripMenuItem.Text = "trekPhysicsFile"
        Me.TrekPhysicsFileToolStripMenuItem.ToolTipText = "trekPhysicsFile = """
        '
        'FireballToolStripMenuItem
        '
        Me.FireballToolStripMenuItem.Name = "FireballToolStripMenuItem"
        Me.FireballToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.FireballToolStripMenuItem.Text = "fireball"
        Me.FireballToolStripMenuItem.ToolTipText = "fireball = """
        '
        'ShipTypeToolStripMenuItem
        '
        Me.ShipTypeToolStripMenuItem.Name = "ShipTypeToolStripMenuItem"
        Me.ShipTypeToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.ShipTypeToolStripMenuItem.Text = "shipType"
        Me.ShipTypeToolStripMenuItem.ToolTipText = "shipType = "
        '
        'KeymapLabelToolStripMenuItem
        '
        Me.KeymapLabelToolStripMenuItem.Name = "KeymapLabelToolStripMenuItem"
        Me.KeymapLabelToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.KeymapLabelToolStripMenuItem.Text = "keymapLabel"
        Me.KeymapLabelToolStripMenuItem.ToolTipText = "keymapLabel = """
        '
        'AiNameToolStripMenuItem
        '
        Me.AiNameToolStripMenuItem.Name = "AiNameToolStripMenuItem"
        Me.AiNameToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.AiNameToolStripMenuItem.Text = "aiName"
        Me.AiNameToolStripMenuItem.ToolTipText = "aiName = """
        '
        'MmaxResourceToolStripMenuItem
        '
        Me.MmaxResourceToolStripMenuItem.Name = "MmaxResourceToolStripMenuItem"
        Me.MmaxResourceToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.MmaxResourceToolStripMenuItem.Text = "m_maxResource"
        Me.MmaxResourceToolStripMenuItem.ToolTipText = "m_maxResource = "
        '
        'ColonistsToolStripMenuItem
        '
        Me.ColonistsToolStripMenuItem.Name = "ColonistsToolStripMenuItem"
    End Sub

End Class
