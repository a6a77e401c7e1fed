Option Strict Off
Option Explicit On
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "temp values for ini files"

    ''' <summary>
    ''' Every handler in this region follows one pattern. It reads the whole of txtNote.Text,
    ''' appends a fixed string and assigns the result back. The string always goes at the end of the
    ''' note, never at the caret, and no line break is added. Two clicks in a row therefore run
    ''' together on one line, e.g. "shipclass = shipType = ". Assigning Text replaces the box's
    ''' whole content as plain text, so any rich formatting already in the box is lost. Each click
    ''' also copies the full note, so the cost grows with the note's length.
    ''' </summary>
    Private Sub BiomatterTransferRateToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles BiomatterTransferRateToolStripMenuItem1.Click
        ' The key ends in the literal characters #f instead of a trailing space, so the user must
        ' overwrite those two characters rather than just type after them. The
        ' speedFractionCarryingLatinum entry uses the same ending.
        txtNote.Text = txtNote.Text & "biomatterTransferRate = #f"
    End Sub

    ''' <summary>
    ''' Combined with one of the name entries below, two clicks complete the value. For example,
    ''' this entry then Craft gives latinum_spray_hardpoint = "craft", because the name entries
    ''' supply only the text and its closing quote.
    ''' </summary>
    Private Sub LatinumsprayhardpointToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles LatinumsprayhardpointToolStripMenuItem.Click
        ' In Visual Basic a doubled quote inside a string literal is a single quote character.
        ' This writes latinum_spray_hardpoint = " with an opening quote and no closing one. Keys
        ' written this way expect a quoted value, and the file-name entries below supply the
        ' closing quote.
        txtNote.Text = txtNote.Text & "latinum_spray_hardpoint = """
    End Sub

    ''' <summary>
    ''' Like biomatterTransferRate, this ends in the two characters # and f rather than a space.
    ''' Typing straight on after a click gives speedFractionCarryingLatinum = #f0.5, so the user has
    ''' to select and replace those two characters.
    ''' </summary>
    Private Sub SpeedFractionCarryingLatinumToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SpeedFractionCarryingLatinumToolStripMenuItem.Click
        txtNote.Text = txtNote.Text & "speedFractionCarryingLatinum = #f"
    End Sub

    ''' <summary>
    ''' This is the plain-key form used by most entries here. The string ends in an equals sign and
    ''' a space, so a value typed next lands after the space, e.g. explosionUnitsPerLatinum = 10,
    ''' and no closing quote is expected.
    ''' </summary>
    Private Sub ExplosionUnitsPerLatinumToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ExplosionUnitsPerLatinumToolStripMenuItem.Click
        txtNote.Text = txtNote.Text & "explosionUnitsPerLatinum = "
    End Sub

    ''' <summary>
    ''' No line break is written before the key, so the user presses Enter in the box between
    ''' entries. Otherwise this joins the end of whatever line the note already ends with.
    ''' </summary>
    Private Sub ShipclassToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles ShipclassToolStripMenuItem1.Click
        txtNote.Text = txtNote.Text & "shipclass = "
    End Sub

    ''' <summary>
    ''' The case of the literal is copied into the note exactly. avoidanceClass keeps its capital C,
    ''' and changing the case here changes what is saved.
    ''' </summary>
    Private Sub AvoidanceClassToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AvoidanceClassToolStripMenuItem.Click
        txtNote.Text = txtNote.Text & "avoidanceClass = "
    End Sub

    ''' <summary>
    ''' A plain key with a trailing space, so the value is typed directly after it, e.g.
    ''' canAttackPlanets = 1.
    ''' </summary>
    Private Sub CanAttackPlanetsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CanAttackPlanetsToolStripMenuItem.Click
        txtNote.Text = txtNote.Text & "canAttackPlanets = "
    End Sub

    ''' <summary>
    ''' This is one of four keys in this file that open a quote for a physics name. The others are
    ''' trekPhysicsFile, combatPhysicsFile and physics, and any of them can be closed by the Hover
    ''' or Borg entry.
    ''' </summary>
    Private Sub PhysicsFileToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PhysicsFileToolStripMenuItem.Click
        ' Opens a quoted value, like the other keys that end in a doubled quote. Choosing this and
        ' then a file-name entry such as Hover gives physicsFile = "hover" in the note.
        txtNote.Text = txtNote.Text & "physicsFile = """
    End Sub

    Private Sub TrekPhysicsFileToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles TrekPhysicsFileToolStripMenuItem.Click
        ' The Hover or Borg entry closes this quote, as can Add Quote Mark from the other part of
        ' the class. For example, this then Borg gives trekPhysicsFile = "borg".
        txtNote.Text = txtNote.Text & "trekPhysicsFile = """
    End Sub

    Private Sub FireballToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles FireballToolStripMenuItem.Click
        ' None of the name entries in this file matches this key in particular, so the user types
        ' the name and then closes the quote with Add Quote Mark or by typing it.
        txtNote.Text = txtNote.Text & "fireball = """
    End Sub

    Private Sub ShipTypeToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ShipTypeToolStripMenuItem.Click
        ' A plain key like shipclass. Clicking both in a row without pressing Enter gives the
        ' run-on text shown in the region summary.
        txtNote.Text = txtNote.Text & "shipType = "
    End Sub

    Private Sub KeymapLabelToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles KeymapLabelToolStripMenuItem.Click
        ' A quoted text value. Typing a label and then using Add Quote Mark gives keymapLabel =
        ' "label", with the label as typed.
        txtNote.Text = txtNote.Text & "keymapLabel = """
    End Sub

    Private Sub AiNameToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AiNameToolStripMenuItem.Click
        ' aiName ends in an open quote, so one of the name entries or Add Quote Mark must follow
        ' to balance it.
        txtNote.Text = txtNote.Text & "aiName = """
    End Sub

    Private Sub MmaxResourceToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles MmaxResourceToolStripMenuItem.Click
        ' The underscore and the m_ prefix are written exactly as in the literal. The menu item's
        ' name drops the underscore, but only the string decides what reaches the note.
        txtNote.Text = txtNote.Text & "m_maxResource = "
    End Sub

    Private Sub BoardingPartyStrengthToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles BoardingPartyStrengthToolStripMenuItem.Click
        ' A plain numeric-style key: the value goes after the trailing space.
        txtNote.Text = txtNote.Text & "boardingPartyStrength = "
    End Sub

    Private Sub ClassLabelToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles ClassLabelToolStripMenuItem1.Click
        ' classlabel is written all in lower case. The note keeps that case, and an opening quote
        ' waits for the label text.
        txtNote.Text = txtNote.Text & "classlabel = """
    End Sub

    Private Sub BaseNameToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles BaseNameToolStripMenuItem.Click
        ' This can be completed by a name entry, e.g. this then Starbase gives baseName =
        ' "starbase".
        txtNote.Text = txtNote.Text & "baseName = """
    End Sub

    Private Sub ScaleSODToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ScaleSODToolStripMenuItem.Click
        ' The capitals in SOD are copied as written. A plain key with the value typed after the
        ' space.
        txtNote.Text = txtNote.Text & "scaleSOD = "
    End Sub

    ''' <summary>
    ''' This is the first of twenty name entries in this file, ending with Upgrade. Each writes one
    ''' name and a closing quote and nothing else.
    ''' </summary>
    Private Sub CargoshipodfToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CargoshipodfToolStripMenuItem.Click
        ' File-name entries write only the name and a closing quote, with no key, no opening quote
        ' and no extension. They are meant to follow a key that ends in an open quote. Used alone
        ' they leave an unmatched quote, e.g. cargo_ship" on its own.
        txtNote.Text = txtNote.Text & "cargo_ship"""
    End Sub

    Private Sub CraftodfToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CraftodfToolStripMenuItem.Click
        ' Paired with a key that opens a quote, e.g. aiName then Craft, this gives aiName =
        ' "craft".
        txtNote.Text = txtNote.Text & "craft"""
    End Sub

    Private Sub ColonyodfToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ColonyodfToolStripMenuItem.Click
        ' This writes colony with a closing quote and no extension.
        ' ColonyodfToolStripMenuItem1_Click in the other part of the class writes colony.odf and a
        ' quote instead, so the two menu entries put different text into the note.
        txtNote.Text = txtNote.Text & "colony"""
    End Sub

    Private Sub ConstructionrigodfToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ConstructionrigodfToolStripMenuItem.Click
        ' The name is written as one lower-case word, constructionrig, with no separator.
        txtNote.Text = txtNote.Text & "constructionrig"""
    End Sub

    Private Sub EvolverodfToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles EvolverodfToolStripMenuItem.Click
        ' Name entry: evolver and a closing quote.
        txtNote.Text = txtNote.Text & "evolver"""
    End Sub

    Private Sub FreighterodfToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles FreighterodfToolStripMenuItem.Click
        ' This writes freighter. It is separate from the freighterName key further down, which
        ' writes a key and not a name.
        txtNote.Text = txtNote.Text & "freighter"""
    End Sub

    Private Sub MinearrayToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles MinearrayToolStripMenuItem.Click
        ' Name entry: minearray and a closing quote, as one word.
        txtNote.Text = txtNote.Text & "minearray"""
    End Sub

    Private Sub MiningodfToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles MiningodfToolStripMenuItem.Click
        ' This writes mining. The next entry writes p_mining, so the two differ only by the p_
        ' prefix.
        txtNote.Text = txtNote.Text & "mining"""
    End Sub

    Private Sub PminingodfToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PminingodfToolStripMenuItem.Click
        ' The underscore in p_mining is part of the written name.
        txtNote.Text = txtNote.Text & "p_mining"""
    End Sub

    Private Sub PlanetodfToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PlanetodfToolStripMenuItem.Click
        ' Name entry: planet and a closing quote.
        txtNote.Text = txtNote.Text & "planet"""
    End Sub

    Private Sub PlanetshieldodfToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PlanetshieldodfToolStripMenuItem.Click
        ' planetshield is written as one word, like the other names here.
        txtNote.Text = txtNote.Text & "planetshield"""
    End Sub

    Private Sub PododfToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles PododfToolStripMenuItem1.Click
        ' This writes pod with no extension. PododfToolStripMenuItem_Click in the other part of
        ' the class writes pod.odf followed by a quote.
        txtNote.Text = txtNote.Text & "pod"""
    End Sub

    Private Sub RepairShipodfToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles RepairShipodfToolStripMenuItem.Click
        ' Unlike the lower-case names around it, this name is written with the capitals shown. The
        ' text is copied into the note exactly as cased here.
        txtNote.Text = txtNote.Text & "RepairShip"""
    End Sub

    ''' <summary>
    ''' Name entry: research and a closing quote.
    ''' </summary>
    Private Sub ResearchodfToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ResearchodfToolStripMenuItem.Click
        txtNote.Text = txtNote.Text & "research"""
    End Sub

    Private Sub ScavengerodfToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ScavengerodfToolStripMenuItem.Click
        ' Name entry: scavenger and a closing quote.
        txtNote.Text = txtNote.Text & "scavenger"""
    End Sub

    Private Sub SensorodfToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SensorodfToolStripMenuItem.Click
        ' Name entry: sensor and a closing quote.
        txtNote.Text = txtNote.Text & "sensor"""
    End Sub

    Private Sub ShipyardodfToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ShipyardodfToolStripMenuItem.Click
        ' Name entry: shipyard and a closing quote.
        txtNote.Text = txtNote.Text & "shipyard"""
    End Sub

    Private Sub StarbaseodfToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles StarbaseodfToolStripMenuItem.Click
        ' After the baseName key this gives baseName = "starbase". On its own it leaves a stray
        ' closing quote.
        txtNote.Text = txtNote.Text & "starbase"""
    End Sub

    Private Sub TradingstationToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles TradingstationToolStripMenuItem.Click
        ' The underscore in trading_station is written even though the handler name has none.
        txtNote.Text = txtNote.Text & "trading_station"""
    End Sub

    Private Sub UpgradeToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles UpgradeToolStripMenuItem.Click
        ' This is the last of the twenty name entries. Like the others it writes upgrade and a
        ' closing quote, and no line break.
        txtNote.Text = txtNote.Text & "upgrade"""
    End Sub

    Private Sub EventSelectToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles EventSelectToolStripMenuItem.Click
        ' This is the first of six event keys: eventSelect, eventAcknowledge, eventAttack,
        ' eventStop, eventMove and eventRepair. Each of the six opens a quote, so each needs a
        ' value and a closing quote after it.
        txtNote.Text = txtNote.Text & "eventSelect = """
    End Sub

    Private Sub EventAcknowledgeToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles EventAcknowledgeToolStripMenuItem.Click
        ' An event key with an open quote, closed by typing the value and then a quote.
        txtNote.Text = txtNote.Text & "eventAcknowledge = """
    End Sub

    Private Sub EventAttackToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles EventAttackToolStripMenuItem.Click
        ' An event key with an open quote.
        txtNote.Text = txtNote.Text & "eventAttack = """
    End Sub

    Private Sub EventStopToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles EventStopToolStripMenuItem.Click
        ' An event key with an open quote.
        txtNote.Text = txtNote.Text & "eventStop = """
    End Sub

    Private Sub EventMoveToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles EventMoveToolStripMenuItem.Click
        ' An event key with an open quote.
        txtNote.Text = txtNote.Text & "eventMove = """
    End Sub

    Private Sub EventRepairToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles EventRepairToolStripMenuItem.Click
        ' This is the last of the six event keys. Its opening quote still has to be closed by the
        ' user.
        txtNote.Text = txtNote.Text & "eventRepair = """
    End Sub

    Private Sub AlertToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AlertToolStripMenuItem.Click
        ' The capital A is copied as written, so the note gets Alert = with an upper-case first
        ' letter.
        txtNote.Text = txtNote.Text & "Alert = "
    End Sub

    Private Sub CombatToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CombatToolStripMenuItem.Click
        ' Also capitalised in the literal: Combat = .
        txtNote.Text = txtNote.Text & "Combat = "
    End Sub

    Private Sub TansporterToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles TansporterToolStripMenuItem.Click
        ' The literal writes transporter. The spelling of the handler name does not affect the
        ' text.
        txtNote.Text = txtNote.Text & "transporter = "
    End Sub

    Private Sub FacilityToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles FacilityToolStripMenuItem.Click
        ' A plain key with a trailing space.
        txtNote.Text = txtNote.Text & "facility = "
    End Sub

    Private Sub BuildershipToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles BuildershipToolStripMenuItem.Click
        ' The underscore in builder_ship is written as shown.
        txtNote.Text = txtNote.Text & "builder_ship = "
    End Sub

    Private Sub ShipToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ShipToolStripMenuItem.Click
        ' A plain key: ship = with the value typed after it.
        txtNote.Text = txtNote.Text & "ship = "
    End Sub

    Private Sub IsstarbaseToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles IsstarbaseToolStripMenuItem.Click
        ' The underscore form is_starbase is written exactly.
        txtNote.Text = txtNote.Text & "is_starbase = "
    End Sub

    Private Sub SHOWMOVEMENTAUTONOMYToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SHOWMOVEMENTAUTONOMYToolStripMenuItem.Click
        ' An upper-case key with underscores, copied into the note letter for letter.
        txtNote.Text = txtNote.Text & "SHOW_MOVEMENT_AUTONOMY = "
    End Sub

    Private Sub SHOWSWAUTONOMYToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SHOWSWAUTONOMYToolStripMenuItem.Click
        ' Also upper case: SHOW_SW_AUTONOMY = .
        txtNote.Text = txtNote.Text & "SHOW_SW_AUTONOMY = "
    End Sub

    Private Sub CanrepairToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CanrepairToolStripMenuItem.Click
        ' This is one of several can_ keys written with an underscore. canAttack and
        ' canAttackPlanets further up use camel case instead.
        txtNote.Text = txtNote.Text & "can_repair = "
    End Sub

    Private Sub CansanddToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CansanddToolStripMenuItem.Click
        ' The literal is can_sandd, written as it stands.
        txtNote.Text = txtNote.Text & "can_sandd = "
    End Sub

    Private Sub CanexploreToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CanexploreToolStripMenuItem.Click
        ' A plain key: can_explore = .
        txtNote.Text = txtNote.Text & "can_explore = "
    End Sub

    Private Sub MinerToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles MinerToolStripMenuItem.Click
        ' MinerToolStripMenuItem1_Click writes this same text. The two are separate handlers, each
        ' with its own literal.
        txtNote.Text = txtNote.Text & "miner = "
    End Sub

    Private Sub HashitpointsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles HashitpointsToolStripMenuItem.Click
        ' A plain key with an underscore: has_hitpoints = .
        txtNote.Text = txtNote.Text & "has_hitpoints = "
    End Sub

    Private Sub HascrewToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles HascrewToolStripMenuItem.Click
        ' A plain key with an underscore: has_crew = .
        txtNote.Text = txtNote.Text & "has_crew = "
    End Sub

    Private Sub CangaurdToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CangaurdToolStripMenuItem.Click
        ' The literal writes can_guard. The spelling of the handler name does not reach the note.
        txtNote.Text = txtNote.Text & "can_guard = "
    End Sub

    Private Sub AlwaysRecomputeRallyPointToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AlwaysRecomputeRallyPointToolStripMenuItem.Click
        ' A plain camel-case key.
        txtNote.Text = txtNote.Text & "alwaysRecomputeRallyPoint = "
    End Sub

    Private Sub MinerToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles MinerToolStripMenuItem1.Click
        ' Writes the same text as MinerToolStripMenuItem_Click. The two handlers are separate, so
        ' a change to one key string is not picked up by the other.
        txtNote.Text = txtNote.Text & "miner = "
    End Sub

    Private Sub ScoutToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ScoutToolStripMenuItem.Click
        ' This writes the key scout = . It differs from the scoutBase.odf file name written by the
        ' other part of the class.
        txtNote.Text = txtNote.Text & "scout = "
    End Sub

    Private Sub AssaultToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AssaultToolStripMenuItem.Click
        ' This writes the key assault = , not the assault.odf name that
        ' AssaultodfToolStripMenuItem_Click inserts.
        txtNote.Text = txtNote.Text & "assault = "
    End Sub

    Private Sub CanattackToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CanattackToolStripMenuItem.Click
        ' A plain key: canAttack = .
        txtNote.Text = txtNote.Text & "canAttack = "
    End Sub

    Private Sub DefaultGreenAlertToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DefaultGreenAlertToolStripMenuItem.Click
        ' A plain key: defaultGreenAlert = .
        txtNote.Text = txtNote.Text & "defaultGreenAlert = "
    End Sub

    Private Sub SelfDestructToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles SelfDestructToolStripMenuItem1.Click
        ' selfDestruct opens a quote, so a value and a closing quote must follow.
        txtNote.Text = txtNote.Text & "selfDestruct = """
    End Sub

    Private Sub RecyclesInPlaceToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles RecyclesInPlaceToolStripMenuItem.Click
        ' A plain key with a trailing space.
        txtNote.Text = txtNote.Text & "recyclesInPlace = "
    End Sub

    Private Sub MaxExtraWeaponsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles MaxExtraWeaponsToolStripMenuItem.Click
        ' A plain key with a trailing space.
        txtNote.Text = txtNote.Text & "maxExtraWeapons = "
    End Sub

    Private Sub MissileDetonatorToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles MissileDetonatorToolStripMenuItem.Click
        ' missileDetonator ends in an open quote.
        txtNote.Text = txtNote.Text & "missileDetonator = """
    End Sub

    Private Sub BuildButtonLineToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles BuildButtonLineToolStripMenuItem.Click
        ' Writes one template build-button line with tab-separated fields. It starts with "b_***"
        ' and three empty fields (four tabs in a row). Then come "*****", 0, 0, 64 and 64. Split
        ' on single tabs that is nine fields. The asterisks are written literally. No line break
        ' is added before or after, so the line joins whatever is already at the end of the note.
        txtNote.Text = txtNote.Text & "b_***" & vbTab & vbTab & vbTab & vbTab & "*****" & vbTab & "0" & vbTab & "0" & vbTab & "64" & vbTab & "64"
    End Sub

    Private Sub Line1ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles Line1ToolStripMenuItem.Click
        ' Template for weapon line w1: "****w1", two empty fields (three tabs in a row), "***",
        ' then four zeros, eight tab-separated fields in all. The four handlers that follow write
        ' the same layout and differ only in the digit after w. Keep the tab counts identical
        ' across all five if the layout changes.
        txtNote.Text = txtNote.Text & "****w1" & vbTab & vbTab & vbTab & "***" & vbTab & "0" & vbTab & "0" & vbTab & "0" & vbTab & "0"
    End Sub

    Private Sub Line2ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles Line2ToolStripMenuItem.Click
        ' This uses the same eight-field layout as Line1. Only the digit changes, giving ****w2.
        txtNote.Text = txtNote.Text & "****w2" & vbTab & vbTab & vbTab & "***" & vbTab & "0" & vbTab & "0" & vbTab & "0" & vbTab & "0"
    End Sub

    Private Sub Line3ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles Line3ToolStripMenuItem.Click
        ' The same layout again, with ****w3.
        txtNote.Text = txtNote.Text & "****w3" & vbTab & vbTab & vbTab & "***" & vbTab & "0" & vbTab & "0" & vbTab & "0" & vbTab & "0"
    End Sub

    Private Sub Line4ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles Line4ToolStripMenuItem.Click
        ' The same layout again, with ****w4.
        txtNote.Text = txtNote.Text & "****w4" & vbTab & vbTab & vbTab & "***" & vbTab & "0" & vbTab & "0" & vbTab & "0" & vbTab & "0"
    End Sub

    Private Sub Line5ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles Line5ToolStripMenuItem.Click
        ' The same layout again, with ****w5. This is the last of the five weapon-line templates.
        txtNote.Text = txtNote.Text & "****w5" & vbTab & vbTab & vbTab & "***" & vbTab & "0" & vbTab & "0" & vbTab & "0" & vbTab & "0"
    End Sub

    Private Sub SpritenodeToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SpritenodeToolStripMenuItem.Click
        ' Template for an emitter's sprite node: node name, emitter name and the node type,
        ' written like the GUI_GLOBAL lines above, with asterisks for the names.
        txtNote.Text = txtNote.Text & "*****" & vbTab & "*****" & vbTab & "emitter"
    End Sub

    Private Sub EmitterToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles EmitterToolStripMenuItem1.Click
        ' This writes only the block marker. Nothing here adds the matching @end_emitter; the user
        ' chooses the Endemitter entry when the block is done.
        txtNote.Text = txtNote.Text & "@emitter"
    End Sub

    Private Sub TypeToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles TypeToolStripMenuItem.Click
        ' A plain key: type = . The spaces around the equals sign match the key entries elsewhere
        ' in this file.
        txtNote.Text = txtNote.Text & "type = "
    End Sub

    Private Sub PixelToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PixelToolStripMenuItem.Click
        ' A plain key: pixel = .
        txtNote.Text = txtNote.Text & "pixel = "
    End Sub

    Private Sub SpriteToolStripMenuItem2_Click(sender As System.Object, e As System.EventArgs) Handles SpriteToolStripMenuItem2.Click
        ' sprite ends in an open quote, so a sprite name and a closing quote follow it.
        txtNote.Text = txtNote.Text & "sprite = """
    End Sub

    Private Sub ExpansionrateToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ExpansionrateToolStripMenuItem.Click
        ' The emitter settings use underscores, as in expansion_rate, unlike the camel-case unit
        ' keys.
        txtNote.Text = txtNote.Text & "expansion_rate = "
    End Sub

    Private Sub FiringperiodToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles FiringperiodToolStripMenuItem.Click
        ' An emitter setting: firing_period = .
        txtNote.Text = txtNote.Text & "firing_period = "
    End Sub

    Private Sub LifespanToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles LifespanToolStripMenuItem1.Click
        ' An emitter setting: lifespan = .
        txtNote.Text = txtNote.Text & "lifespan = "
    End Sub

    Private Sub VelocityToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles VelocityToolStripMenuItem.Click
        ' An emitter setting: velocity = .
        txtNote.Text = txtNote.Text & "velocity = "
    End Sub

    Private Sub SpreadangleToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SpreadangleToolStripMenuItem.Click
        ' An emitter setting: spread_angle = .
        txtNote.Text = txtNote.Text & "spread_angle = "
    End Sub

    Private Sub ParticlecountToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ParticlecountToolStripMenuItem.Click
        ' An emitter setting: particle_count = .
        txtNote.Text = txtNote.Text & "particle_count = "
    End Sub

    Private Sub CloudradiusToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CloudradiusToolStripMenuItem.Click
        ' An emitter setting: cloud_radius = .
        txtNote.Text = txtNote.Text & "cloud_radius = "
    End Sub

    Private Sub EndemitterToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles EndemitterToolStripMenuItem.Click
        ' This is the closing marker for a block begun with @emitter. Nothing checks that the two
        ' are paired.
        txtNote.Text = txtNote.Text & "@end_emitter"
    End Sub

    Private Sub SPRITEDEFINITIONSToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SPRITEDEFINITIONSToolStripMenuItem.Click
        ' Template sprite definition: sprite name, texture name, then x, y, width and height.
        txtNote.Text = txtNote.Text & "*****" & vbTab & "*****" & vbTab & "0" & vbTab & "0" & vbTab & "0" & vbTab & "0"
    End Sub

    Private Sub SPRITENODEDEFINITIONSToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SPRITENODEDEFINITIONSToolStripMenuItem.Click
        ' Template node: node name, sprite name, the node type, then the strobe's two timings.
        txtNote.Text = txtNote.Text & "*****" & vbTab & "*****" & vbTab & "strobe" & vbTab & "0" & vbTab & "0"
    End Sub

    Private Sub SPRITENODEDEFINITIONSCONSTToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SPRITENODEDEFINITIONSCONSTToolStripMenuItem.Click
        ' This writes three fields separated by two tabs and ending in const.
        ' DamageTextureNodeToolStripMenuItem_Click writes the same text.
        txtNote.Text = txtNote.Text & "*****" & vbTab & "*****" & vbTab & "const"
    End Sub

    Private Sub AnimationToolStripMenuItem2_Click(sender As System.Object, e As System.EventArgs) Handles AnimationToolStripMenuItem2.Click
        ' AnimationToolStripMenuItem3_Click writes this same marker. The two menu entries are
        ' separate handlers.
        txtNote.Text = txtNote.Text & "@animation"
    End Sub

    Private Sub OffsetToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles OffsetToolStripMenuItem.Click
        ' A plain key: offset = .
        txtNote.Text = txtNote.Text & "offset = "
    End Sub

    Private Sub AutomaticallyGenerateKeyframesToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AutomaticallyGenerateKeyframesToolStripMenuItem.Click
        ' The # and the words are written as one piece of text with no line break. An @auto entry
        ' clicked next therefore joins the same line unless the user presses Enter.
        txtNote.Text = txtNote.Text & "# Automatically generate keyframes"
    End Sub

    Private Sub AutosquareToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AutosquareToolStripMenuItem.Click
        ' The @auto markers are written with no spaces around the equals sign, unlike the key
        ' entries. square is one of four variants, with row, column and scalar.
        txtNote.Text = txtNote.Text & "@auto=square"
    End Sub

    Private Sub AutorowToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AutorowToolStripMenuItem.Click
        ' An @auto variant: row.
        txtNote.Text = txtNote.Text & "@auto=row"
    End Sub

    Private Sub AutocolumnToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AutocolumnToolStripMenuItem.Click
        ' An @auto variant: column.
        txtNote.Text = txtNote.Text & "@auto=column"
    End Sub

    Private Sub AutoscalarToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AutoscalarToolStripMenuItem.Click
        ' An @auto variant: scalar.
        txtNote.Text = txtNote.Text & "@auto=scalar"
    End Sub

    Private Sub KeyframesToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles KeyframesToolStripMenuItem.Click
        ' KeyframesToolStripMenuItem1_Click writes the same @keyframes marker.
        txtNote.Text = txtNote.Text & "@keyframes"
    End Sub

    Private Sub WeaponLineToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles WeaponLineToolStripMenuItem.Click
        ' This writes the same six fields as the sprite definition template: two name placeholders
        ' and four zeros, separated by five tabs. DamageTextureLineToolStripMenuItem_Click writes
        ' identical text.
        txtNote.Text = txtNote.Text & "*****" & vbTab & "*****" & vbTab & "0" & vbTab & "0" & vbTab & "0" & vbTab & "0"
    End Sub

    Private Sub TextureAnimationToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles TextureAnimationToolStripMenuItem.Click
        ' As a sprite definition, with the name of its @animation block at the end.
        txtNote.Text = txtNote.Text & "*****" & vbTab & "*****" & vbTab & "0" & vbTab & "0" & vbTab & "0" & vbTab & "0" & vbTab & "*****"
    End Sub

    Private Sub AnimationToolStripMenuItem3_Click(sender As System.Object, e As System.EventArgs) Handles AnimationToolStripMenuItem3.Click
        ' This writes the same marker as AnimationToolStripMenuItem2_Click.
        txtNote.Text = txtNote.Text & "@animation"
    End Sub

    Private Sub ColourLinearToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ColourLinearToolStripMenuItem.Click
        ' The colour and draw entries separate their two words with a space, not with an equals
        ' sign or a tab.
        txtNote.Text = txtNote.Text & "colour linear"
    End Sub

    Private Sub ColourStepToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ColourStepToolStripMenuItem.Click
        ' This writes colour step, with a single space between the words.
        txtNote.Text = txtNote.Text & "colour step"
    End Sub

    Private Sub DrawLinearToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DrawLinearToolStripMenuItem.Click
        ' This writes draw linear, with a single space between the words.
        txtNote.Text = txtNote.Text & "draw linear"
    End Sub

    Private Sub DrawStepToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DrawStepToolStripMenuItem.Click
        ' This writes draw step, with a single space between the words.
        txtNote.Text = txtNote.Text & "draw step"
    End Sub

    Private Sub KeyframesToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles KeyframesToolStripMenuItem1.Click
        ' This writes the same marker as KeyframesToolStripMenuItem_Click.
        txtNote.Text = txtNote.Text & "@keyframes"
    End Sub

    Private Sub ToolStripMenuItem2_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem2.Click
        txtNote.Text = txtNote.Text & "0.0"
    End Sub

    Private Sub ToolStripMenuItem3_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem3.Click
        ' This writes the same 0.0 as ToolStripMenuItem2_Click.
        txtNote.Text = txtNote.Text & "0.0"
    End Sub

    Private Sub ToolStripMenuItem4_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem4.Click
        ' This also writes 0.0, the third handler with that text.
        txtNote.Text = txtNote.Text & "0.0"
    End Sub

    Private Sub TextureCustizeAndAnimationToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles TextureCustizeAndAnimationToolStripMenuItem.Click
        ' This writes the same seven fields as TextureAnimationToolStripMenuItem_Click: six tabs,
        ' with the last field a name placeholder.
        txtNote.Text = txtNote.Text & "*****" & vbTab & "*****" & vbTab & "0" & vbTab & "0" & vbTab & "0" & vbTab & "0" & vbTab & "*****"
    End Sub

    Private Sub SpritenodeToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles SpritenodeToolStripMenuItem1.Click
        ' This writes the @sprite_node marker on its own, with no line break.
        txtNote.Text = txtNote.Text & "@sprite_node"
    End Sub

    Private Sub DamageTextureLineToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DamageTextureLineToolStripMenuItem.Click
        ' This writes the same six-field text as WeaponLineToolStripMenuItem_Click.
        txtNote.Text = txtNote.Text & "*****" & vbTab & "*****" & vbTab & "0" & vbTab & "0" & vbTab & "0" & vbTab & "0"
    End Sub

    Private Sub DamageTextureNodeToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DamageTextureNodeToolStripMenuItem.Click
        ' This writes the same text as SPRITENODEDEFINITIONSCONSTToolStripMenuItem_Click.
        txtNote.Text = txtNote.Text & "*****" & vbTab & "*****" & vbTab & "const"
    End Sub

    Private Sub DamageTextureNodefirefire2ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DamageTextureNodefirefire2ToolStripMenuItem.Click
        ' This uses the same three-field layout as the const node, with fire as the last field.
        txtNote.Text = txtNote.Text & "*****" & vbTab & "*****" & vbTab & "fire"
    End Sub

    Private Sub PhysicsToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles PhysicsToolStripMenuItem1.Click
        ' Opens a quoted value. Following it with the Hover or Borg entry closes it, giving e.g.
        ' physics = "borg".
        txtNote.Text = txtNote.Text & "physics = """
    End Sub

    Private Sub HoverToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles HoverToolStripMenuItem.Click
        ' Lower-case hover with a closing quote. It is meant to follow one of the physics keys
        ' that leave a quote open.
        txtNote.Text = txtNote.Text & "hover"""
    End Sub

    Private Sub BorgToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles BorgToolStripMenuItem1.Click
        ' Lower-case borg with a closing quote, used the same way as hover.
        txtNote.Text = txtNote.Text & "borg"""
    End Sub


    Private Sub MaxRotationSpeedToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles MaxRotationSpeedToolStripMenuItem.Click
        ' A plain key: maxRotationSpeed = .
        txtNote.Text = txtNote.Text & "maxRotationSpeed = "
    End Sub

    Private Sub TooSlowToTurnToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles TooSlowToTurnToolStripMenuItem.Click
        ' A plain key: tooSlowToTurn = .
        txtNote.Text = txtNote.Text & "tooSlowToTurn = "
    End Sub

    ''' <summary>
    ''' This text differs from the include entries in the other part of the class, which write
    ''' #include followed by a quote with no equals sign. Choosing one or the other changes the
    ''' saved line.
    ''' </summary>
    Private Sub IncludeToolStripMenuItem3_Click(sender As System.Object, e As System.EventArgs) Handles IncludeToolStripMenuItem3.Click
        ' The # is part of the written text. The note gets #include = " with an opening quote,
        ' ready for a file-name entry to close it.
        txtNote.Text = txtNote.Text & "#include = """
    End Sub

    Private Sub CombatSpeedToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CombatSpeedToolStripMenuItem.Click
        ' A plain key: combatSpeed = .
        txtNote.Text = txtNote.Text & "combatSpeed = "
    End Sub

    Private Sub ImpulseSpeedToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ImpulseSpeedToolStripMenuItem.Click
        ' A plain key: impulseSpeed = .
        txtNote.Text = txtNote.Text & "impulseSpeed = "
    End Sub

    Private Sub WarpSpeedToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles WarpSpeedToolStripMenuItem.Click
        ' A plain key: warpSpeed = .
        txtNote.Text = txtNote.Text & "warpSpeed = "
    End Sub

    Private Sub TooCloseToTurnToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles TooCloseToTurnToolStripMenuItem.Click
        ' A plain key: tooCloseToTurn = .
        txtNote.Text = txtNote.Text & "tooCloseToTurn = "
    End Sub

    Private Sub PathLeadDistanceToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PathLeadDistanceToolStripMenuItem.Click
        ' A plain key: pathLeadDistance = .
        txtNote.Text = txtNote.Text & "pathLeadDistance = "
    End Sub

    Private Sub CombatPhysicsFileToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CombatPhysicsFileToolStripMenuItem.Click
        ' This opens a quote. The Hover or Borg entry can close it, e.g. combatPhysicsFile =
        ' "hover".
        txtNote.Text = txtNote.Text & "combatPhysicsFile = """
    End Sub

    Private Sub FrontBackInertiaToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles FrontBackInertiaToolStripMenuItem.Click
        ' A plain key: frontBackInertia = .
        txtNote.Text = txtNote.Text & "frontBackInertia = "
    End Sub

    Private Sub BraccelControlStiffnessToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles BraccelControlStiffnessToolStripMenuItem.Click
        ' A plain key, written exactly as braccelControlStiffness.
        txtNote.Text = txtNote.Text & "braccelControlStiffness = "
    End Sub

    Private Sub RotationAccelerationToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles RotationAccelerationToolStripMenuItem.Click
        ' A plain key: rotationAcceleration = .
        txtNote.Text = txtNote.Text & "rotationAcceleration = "
    End Sub

    Private Sub RotationStiffnessToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles RotationStiffnessToolStripMenuItem.Click
        ' A plain key: rotationStiffness = .
        txtNote.Text = txtNote.Text & "rotationStiffness = "
    End Sub

    Private Sub CargoshipToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CargoshipToolStripMenuItem.Click
        ' This writes the key cargo_ship = . CargoshipodfToolStripMenuItem_Click writes the name
        ' cargo_ship followed by a quote, so the two entries look alike but insert different text.
        txtNote.Text = txtNote.Text & "cargo_ship = "
    End Sub

    Private Sub ColonyshipToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ColonyshipToolStripMenuItem.Click
        ' A plain key with an underscore: colony_ship = .
        txtNote.Text = txtNote.Text & "colony_ship = "
    End Sub

    Private Sub RepairshipToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles RepairshipToolStripMenuItem.Click
        ' This writes the lower-case key repair_ship = . It is separate from the RepairShip name
        ' entry.
        txtNote.Text = txtNote.Text & "repair_ship = "
    End Sub

    Private Sub RepairRateToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles RepairRateToolStripMenuItem.Click
        ' A plain key: repairRate = .
        txtNote.Text = txtNote.Text & "repairRate = "
    End Sub

    Private Sub RecrewRateToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles RecrewRateToolStripMenuItem.Click
        ' A plain key: recrewRate = .
        txtNote.Text = txtNote.Text & "recrewRate = "
    End Sub

    Private Sub RepairFacilityToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles RepairFacilityToolStripMenuItem.Click
        ' A plain key: repairFacility = .
        txtNote.Text = txtNote.Text & "repairFacility = "
    End Sub

    Private Sub RepairHardpointToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles RepairHardpointToolStripMenuItem.Click
        ' A plain key: repairHardpoint = .
        txtNote.Text = txtNote.Text & "repairHardpoint = "
    End Sub

    Private Sub RepairAnimationToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles RepairAnimationToolStripMenuItem.Click
        ' A plain key: repairAnimation = .
        txtNote.Text = txtNote.Text & "repairAnimation = "
    End Sub

    Private Sub RepairSideToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles RepairSideToolStripMenuItem.Click
        ' A plain key: repairSide = .
        txtNote.Text = txtNote.Text & "repairSide = "
    End Sub

    Private Sub DecommissionFacilityToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DecommissionFacilityToolStripMenuItem.Click
        ' The note receives the literal exactly as spelled here, whatever the menu item is called.
        txtNote.Text = txtNote.Text & "decomissionFacility = "
    End Sub

    Private Sub AnimationToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles AnimationToolStripMenuItem1.Click
        ' This is the lower-case animation = key. It is distinct from the @animation block markers
        ' above.
        txtNote.Text = txtNote.Text & "animation = "
    End Sub

    Private Sub ReserveItem0ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ReserveItem0ToolStripMenuItem.Click
        ' Unlike the other keys, this one writes a value as well. The note gets reserveItem0 = 1
        ' with no trailing space, so the value must be edited rather than typed after.
        txtNote.Text = txtNote.Text & "reserveItem0 = 1"
    End Sub

    Private Sub SecondaryBuildItem0ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SecondaryBuildItem0ToolStripMenuItem.Click
        ' This opens a quote and writes no value, unlike reserveItem0, which writes 1.
        txtNote.Text = txtNote.Text & "secondaryBuildItem0 = """
    End Sub

    Private Sub BuildAnimationToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles BuildAnimationToolStripMenuItem.Click
        ' A plain key: buildAnimation = .
        txtNote.Text = txtNote.Text & "buildAnimation = "
    End Sub

    Private Sub RecyclerToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles RecyclerToolStripMenuItem.Click
        ' A plain key: recycler = .
        txtNote.Text = txtNote.Text & "recycler = "
    End Sub

    Private Sub DilithiumRecyclingFractionToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DilithiumRecyclingFractionToolStripMenuItem.Click
        ' A plain key: dilithiumRecyclingFraction = .
        txtNote.Text = txtNote.Text & "dilithiumRecyclingFraction = "
    End Sub

    Private Sub MetalRecyclingFractionToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles MetalRecyclingFractionToolStripMenuItem.Click
        ' A plain key: metalRecyclingFraction = .
        txtNote.Text = txtNote.Text & "metalRecyclingFraction = "
    End Sub

    Private Sub RecycleExchangeRateToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles RecycleExchangeRateToolStripMenuItem.Click
        ' A plain key: recycleExchangeRate = .
        txtNote.Text = txtNote.Text & "recycleExchangeRate = "
    End Sub

    Private Sub PodHardpointsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PodHardpointsToolStripMenuItem.Click
        ' A plain key: podHardpoints = .
        txtNote.Text = txtNote.Text & "podHardpoints = "
    End Sub

    Private Sub DockinghardpointToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DockinghardpointToolStripMenuItem.Click
        ' A plain key with a capital H in the written text: dockingHardpoint = .
        txtNote.Text = txtNote.Text & "dockingHardpoint = "
    End Sub

    Private Sub PercentTradeProfitToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PercentTradeProfitToolStripMenuItem.Click
        ' A plain key: percentTradeProfit = .
        txtNote.Text = txtNote.Text & "percentTradeProfit = "
    End Sub

    Private Sub CargoKey1ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CargoKey1ToolStripMenuItem.Click
        ' The digit 1 is part of the key as written: cargoKey1 = .
        txtNote.Text = txtNote.Text & "cargoKey1 = "
    End Sub

    Private Sub CargoTransferRateToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CargoTransferRateToolStripMenuItem.Click
        ' A plain key: cargoTransferRate = .
        txtNote.Text = txtNote.Text & "cargoTransferRate = "
    End Sub

    Private Sub MiningMultiplierToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles MiningMultiplierToolStripMenuItem.Click
        ' A plain key: miningMultiplier = .
        txtNote.Text = txtNote.Text & "miningMultiplier = "
    End Sub

    Private Sub FreighterNameToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles FreighterNameToolStripMenuItem.Click
        ' This writes a plain key with a trailing space. No quote is opened here.
        txtNote.Text = txtNote.Text & "freighterName = "
    End Sub

    Private Sub IsShipUpgradeToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles IsShipUpgradeToolStripMenuItem.Click
        ' A plain key: isShipUpgrade = .
        txtNote.Text = txtNote.Text & "isShipUpgrade = "
    End Sub

    Private Sub UpgradeLevelToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles UpgradeLevelToolStripMenuItem.Click
        ' A plain key: upgradeLevel = .
        txtNote.Text = txtNote.Text & "upgradeLevel = "
    End Sub

    Private Sub UpgradeMultiplierToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles UpgradeMultiplierToolStripMenuItem.Click
        ' A plain key: upgradeMultiplier = .
        txtNote.Text = txtNote.Text & "upgradeMultiplier = "
    End Sub

    Private Sub UpgradeSystemToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles UpgradeSystemToolStripMenuItem.Click
        ' upgradeSystem opens a quote, so a value and a closing quote follow it.
        txtNote.Text = txtNote.Text & "upgradeSystem = """
    End Sub

    Private Sub IsTranswarpGateToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles IsTranswarpGateToolStripMenuItem.Click
        ' A plain key: isTranswarpGate = .
        txtNote.Text = txtNote.Text & "isTranswarpGate = "
    End Sub

    Private Sub WormholeToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles WormholeToolStripMenuItem.Click
        ' wormhole opens a quote.
        txtNote.Text = txtNote.Text & "wormhole = """
    End Sub

    Private Sub OrbitTimeToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles OrbitTimeToolStripMenuItem.Click
        ' A plain key: orbitTime = .
        txtNote.Text = txtNote.Text & "orbitTime = "
    End Sub

    Private Sub MoveBelowCombatAreaToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles MoveBelowCombatAreaToolStripMenuItem.Click
        ' A plain key: moveBelowCombatArea = .
        txtNote.Text = txtNote.Text & "moveBelowCombatArea = "
    End Sub

    Private Sub DistanceBelowGridToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DistanceBelowGridToolStripMenuItem.Click
        ' A plain key: distanceBelowGrid = .
        txtNote.Text = txtNote.Text & "distanceBelowGrid = "
    End Sub

    Private Sub AddToPlannerToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AddToPlannerToolStripMenuItem.Click
        ' A plain key: addToPlanner = .
        txtNote.Text = txtNote.Text & "addToPlanner = "
    End Sub

    Private Sub DirectorRadiusScaleToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DirectorRadiusScaleToolStripMenuItem.Click
        ' A plain key: directorRadiusScale = .
        txtNote.Text = txtNote.Text & "directorRadiusScale = "
    End Sub

    Private Sub DetectRangeToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DetectRangeToolStripMenuItem.Click
        ' A plain key: detectRange = .
        txtNote.Text = txtNote.Text & "detectRange = "
    End Sub

    Private Sub FootprintBufferToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles FootprintBufferToolStripMenuItem.Click
        ' A plain key: footprintBuffer = .
        txtNote.Text = txtNote.Text & "footprintBuffer = "
    End Sub

    Private Sub EastBufferToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles EastBufferToolStripMenuItem.Click
        ' This is one of four direction buffers, each a plain key: east, west, north and south.
        txtNote.Text = txtNote.Text & "eastBuffer = "
    End Sub

    Private Sub WestBufferToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles WestBufferToolStripMenuItem.Click
        ' A direction buffer: westBuffer = .
        txtNote.Text = txtNote.Text & "westBuffer = "
    End Sub

    Private Sub NorthBufferToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles NorthBufferToolStripMenuItem.Click
        ' A direction buffer: northBuffer = .
        txtNote.Text = txtNote.Text & "northBuffer = "
    End Sub

    Private Sub SouthBufferToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SouthBufferToolStripMenuItem.Click
        ' A direction buffer: southBuffer = .
        txtNote.Text = txtNote.Text & "southBuffer = "
    End Sub

    Private Sub IsColonizableToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles IsColonizableToolStripMenuItem.Click
        ' A plain key: isColonizable = .
        txtNote.Text = txtNote.Text & "isColonizable = "
    End Sub

    Private Sub RequiresTerraformToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles RequiresTerraformToolStripMenuItem.Click
        ' A plain key: requiresTerraform = .
        txtNote.Text = txtNote.Text & "requiresTerraform = "
    End Sub

    Private Sub MaxPopulationToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles MaxPopulationToolStripMenuItem.Click
        ' This key ends in an opening quote, so whatever is typed after it needs a closing quote
        ' from Add Quote Mark or by hand.
        txtNote.Text = txtNote.Text & "maxPopulation = """
    End Sub

    Private Sub MaximumCrewToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles MaximumCrewToolStripMenuItem1.Click
        ' This writes the same maximumCrew = text as MaximumCrewToolStripMenuItem_Click in the
        ' other part of the class.
        txtNote.Text = txtNote.Text & "maximumCrew = "
    End Sub

    Private Sub MaxCrewGainToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles MaxCrewGainToolStripMenuItem.Click
        ' A plain key: maxCrewGain = .
        txtNote.Text = txtNote.Text & "maxCrewGain = "
    End Sub

    Private Sub CivilianPopulationModifierToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CivilianPopulationModifierToolStripMenuItem.Click
        ' A plain key: civilianPopulationModifier = .
        txtNote.Text = txtNote.Text & "civilianPopulationModifier = "
    End Sub

    Private Sub AmbientSoundToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AmbientSoundToolStripMenuItem.Click
        ' ambientSound is written as a plain key with no opening quote. This differs from the
        ' sprite and texture-name keys.
        txtNote.Text = txtNote.Text & "ambientSound = "
    End Sub

    Private Sub AmbientMinimumDistanceToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AmbientMinimumDistanceToolStripMenuItem.Click
        ' This is one of four ambient range keys, each plain: minimum and maximum distance, then
        ' minimum and maximum factor.
        txtNote.Text = txtNote.Text & "ambientMinimumDistance = "
    End Sub

    Private Sub AmbientMaximumDistanceToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AmbientMaximumDistanceToolStripMenuItem.Click
        ' An ambient range key: ambientMaximumDistance = .
        txtNote.Text = txtNote.Text & "ambientMaximumDistance = "
    End Sub

    Private Sub AmbientMinimumFactorToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AmbientMinimumFactorToolStripMenuItem.Click
        ' An ambient range key: ambientMinimumFactor = .
        txtNote.Text = txtNote.Text & "ambientMinimumFactor = "
    End Sub

    Private Sub AmbientMaximumFactorToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AmbientMaximumFactorToolStripMenuItem.Click
        ' An ambient range key: ambientMaximumFactor = .
        txtNote.Text = txtNote.Text & "ambientMaximumFactor = "
    End Sub

    Private Sub ResourceToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ResourceToolStripMenuItem.Click
        ' resource opens a quote for its value.
        txtNote.Text = txtNote.Text & "resource = """
    End Sub

    Private Sub TurbulenceToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles TurbulenceToolStripMenuItem.Click
        ' A plain key: turbulence = .
        txtNote.Text = txtNote.Text & "turbulence = "
    End Sub

    Private Sub GroundDistanceToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles GroundDistanceToolStripMenuItem.Click
        ' A plain key: groundDistance = .
        txtNote.Text = txtNote.Text & "groundDistance = "
    End Sub

    Private Sub GroundTextureNameToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles GroundTextureNameToolStripMenuItem.Click
        ' This texture-name key and atmosphereTextureName both open a quote.
        txtNote.Text = txtNote.Text & "groundTextureName = """
    End Sub

    Private Sub AtmosphereTextureNameToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AtmosphereTextureNameToolStripMenuItem.Click
        ' atmosphereTextureName opens a quote, like groundTextureName.
        txtNote.Text = txtNote.Text & "atmosphereTextureName = """
    End Sub

    Private Sub HitPointsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles HitPointsToolStripMenuItem.Click
        ' A plain key: hitPoints = .
        txtNote.Text = txtNote.Text & "hitPoints = "
    End Sub

    Private Sub HitPercentToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles HitPercentToolStripMenuItem.Click
        ' A plain key: hitPercent = .
        txtNote.Text = txtNote.Text & "hitPercent = "
    End Sub

    Private Sub MapIconToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles MapIconToolStripMenuItem.Click
        ' mapIcon opens a quote.
        txtNote.Text = txtNote.Text & "mapIcon = """
    End Sub

    Private Sub MaxBuildNumbersToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles MaxBuildNumbersToolStripMenuItem.Click
        ' The literal writes maxBuildableNumber. The handler name does not decide the text.
        txtNote.Text = txtNote.Text & "maxBuildableNumber = "
    End Sub

    Private Sub ReplaceweaponToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ReplaceweaponToolStripMenuItem.Click
        ' This is the first of six replacement keys. replacementclass opens a quote; the other
        ' five are plain.
        txtNote.Text = txtNote.Text & "replaceweapon = "
    End Sub

    Private Sub ReplacementclassToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ReplacementclassToolStripMenuItem.Click
        ' replacementclass is all lower case and opens a quote.
        txtNote.Text = txtNote.Text & "replacementclass = """
    End Sub

    Private Sub ReplacementkeepNameToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ReplacementkeepNameToolStripMenuItem.Click
        ' This keeps the mixed case of the literal, replacementkeepName, as written.
        txtNote.Text = txtNote.Text & "replacementkeepName = "
    End Sub

    Private Sub ReplacementKeepOwnerToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ReplacementKeepOwnerToolStripMenuItem.Click
        ' A plain key: replacementKeepOwner = .
        txtNote.Text = txtNote.Text & "replacementKeepOwner = "
    End Sub

    Private Sub ReplacementClassPositionToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ReplacementClassPositionToolStripMenuItem.Click
        ' A plain key: replacementClassPosition = .
        txtNote.Text = txtNote.Text & "replacementClassPosition = "
    End Sub

    Private Sub ReplacementCreationTypeToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ReplacementCreationTypeToolStripMenuItem.Click
        ' This is the last entry in the region. Like the others, it appends at the end of the note
        ' with no line break.
        txtNote.Text = txtNote.Text & "replacementCreationType = "
    End Sub
#End Region
End Class
