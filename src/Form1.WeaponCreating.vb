Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each handler appends to the end of the whole text, not at the caret, and adds no line break,
    ''' so consecutive clicks run together on one line. For example, range then damageBase gives
    ''' "range = damageBase = ". Assigning Text replaces the full content on every click, and a
    ''' repeated click adds a duplicate without any check.
    ''' </summary>
    Private Sub PhaserToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PhaserToolStripMenuItem.Click
        ' In VB a doubled quote inside a literal is one quote character, so this appends
        ' phaser.odf followed by a single closing quote. After a key that ends in an opening
        ' quote, such as wpnName = " from further down, two clicks give wpnName = "phaser.odf".
        txtNote.Text &= "phaser.odf"""
    End Sub

    ''' <summary>
    ''' This item appends a value with no key of its own, so it only reads as a complete entry after
    ''' a key that ends in an opening quote. For example, ordName = " followed by this item gives
    ''' ordName = "photon.odf".
    ''' </summary>
    Private Sub PhotonToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PhotonToolStripMenuItem.Click
        txtNote.Text &= "photon.odf"""
    End Sub

    ''' <summary>
    ''' Each click adds exactly one closing quote. Clicking this item twice after wpnName = " gives
    ''' wpnName = "pulse.odf"pulse.odf", and the second copy sits outside the quotes with an
    ''' unmatched quote after it.
    ''' </summary>
    Private Sub PulseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PulseToolStripMenuItem.Click
        txtNote.Text &= "pulse.odf"""
    End Sub

    ''' <summary>
    ''' The handler is named Plasero, but the appended file name is phasero.odf. The string, not the
    ''' handler name, decides what reaches the note.
    ''' </summary>
    Private Sub PlaseroToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlaseroToolStripMenuItem.Click
        ' The text comes only from this literal. Renaming the menu item or the handler leaves the
        ' note unchanged, and editing the literal changes the note without touching the menu.
        txtNote.Text &= "phasero.odf"""
    End Sub

    ''' <summary>
    ''' photono.odf differs from photon.odf only by the o before the extension. The two handlers
    ''' hold separate literals, so an edit to one never carries over to the other.
    ''' </summary>
    Private Sub PhotonoodfToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PhotonoodfToolStripMenuItem.Click
        txtNote.Text &= "photono.odf"""
    End Sub

    ''' <summary>
    ''' pulseo.odf pairs with pulse.odf the same way photono.odf pairs with photon.odf. Each is a
    ''' complete literal, and nothing builds one from the other.
    ''' </summary>
    Private Sub PulseoodfToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PulseoodfToolStripMenuItem.Click
        txtNote.Text &= "pulseo.odf"""
    End Sub

    ''' <summary>
    ''' The key lines up with a typed number only if the modder types at the very end of the text.
    ''' This handler appends there wherever the caret happens to be.
    ''' </summary>
    Private Sub BiomatterCostToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BiomatterCostToolStripMenuItem.Click
        ' Numeric keys end in "= " with no quote, so the modder types the number straight after.
        ' Choosing a quoted value item here instead adds a stray closing quote.
        txtNote.Text &= "biomatterCost = "
    End Sub

    ''' <summary>
    ''' Like biomatterCost, this key ends in a bare equals and space. It has no #f after it, unlike
    ''' dilitiumTransferRate, metalTransferRate and latinumTransferRate at the end.
    ''' </summary>
    Private Sub BiomatterTransferRateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        txtNote.Text &= "biomatterTransferRate = "
    End Sub

    ''' <summary>
    ''' ordName, wpnName, fireSound, Sprite, classLabel, buildItemx, workerBeeName,
    ''' workerBeeHardpoints, WeldingBeamSprite, label and resourcesCanHandle all end in an opening
    ''' quote. Each of them needs exactly one closing quote afterwards.
    ''' </summary>
    Private Sub OrdNameToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OrdNameToolStripMenuItem.Click
        ' The tripled quote ends the text with one opening quote, giving ordName = ". It stays
        ' open so that a later value item, which ends in a closing quote, completes the pair.
        ' Nothing checks the balance, so clicking two keys in a row leaves two unclosed quotes.
        txtNote.Text &= "ordName = """
    End Sub

    ''' <summary>
    ''' A value item lands inside the quotes only because the last character of this literal is the
    ''' opening quote. A trailing space added to the literal would end up inside the value, as in
    ''' wpnName = " phaser.odf".
    ''' </summary>
    Private Sub WpnNameToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WpnNameToolStripMenuItem.Click
        txtNote.Text &= "wpnName = """
    End Sub

    ''' <summary>
    ''' shotDelay ends in a bare equals and space with nothing filled in. shieldDelay further down
    ''' arrives with #f already there, so the two delay keys need different typing after the click.
    ''' </summary>
    Private Sub ShotDelayToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShotDelayToolStripMenuItem.Click
        txtNote.Text &= "shotDelay = "
    End Sub

    ''' <summary>
    ''' Every value item appends a closing quote regardless of which key came before. For example,
    ''' fireSound = " followed by the cannon item gives fireSound = "cannon", and the text is
    ''' accepted as is.
    ''' </summary>
    Private Sub FireSoundToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FireSoundToolStripMenuItem.Click
        txtNote.Text &= "fireSound = """
    End Sub

    ''' <summary>
    ''' The key range, the key rangeScan and the value rangedobjectaffector each have their own
    ''' literal. Renaming or respelling one leaves the others untouched.
    ''' </summary>
    Private Sub RangeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RangeToolStripMenuItem.Click
        txtNote.Text &= "range = "
    End Sub

    ''' <summary>
    ''' damageBase, damageVariance and damageThreshold are separate handlers that share a prefix.
    ''' Filling in all three takes three clicks, with a number typed at the end of the text after
    ''' each one.
    ''' </summary>
    Private Sub DamageBaseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DamageBaseToolStripMenuItem.Click
        txtNote.Text &= "damageBase = "
    End Sub

    ''' <summary>
    ''' The variance key adds no value of its own. The figure that follows is whatever the modder
    ''' types, and the form does not check its format or range.
    ''' </summary>
    Private Sub DamageVarianceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DamageVarianceToolStripMenuItem.Click
        txtNote.Text &= "damageVariance = "
    End Sub

    ''' <summary>
    ''' damageThreshold also ends in a bare equals and space. Choosing a quoted value item right
    ''' after it gives damageThreshold = cannon", with a closing quote that has no opening partner.
    ''' </summary>
    Private Sub DamageThresholdToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DamageThresholdToolStripMenuItem.Click
        txtNote.Text &= "damageThreshold = "
    End Sub

    ''' <summary>
    ''' shieldCrewModifier and hullCrewModifier are both bare numeric-style keys. Neither opens a
    ''' quote, and the number typed after them is taken exactly as entered.
    ''' </summary>
    Private Sub ShieldCrewModifierToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShieldCrewModifierToolStripMenuItem.Click
        txtNote.Text &= "shieldCrewModifier = "
    End Sub

    Private Sub HullCrewModifierToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HullCrewModifierToolStripMenuItem.Click
        txtNote.Text &= "hullCrewModifier = "
    End Sub

    ''' <summary>
    ''' lightColor opens no quote, like the numeric keys. Any colour value is typed by hand, and a
    ''' value item clicked after it would add an unmatched closing quote, as in lightColor =
    ''' cannon".
    ''' </summary>
    Private Sub LightColorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LightColorToolStripMenuItem.Click
        txtNote.Text &= "lightColor = "
    End Sub

    ''' <summary>
    ''' lightFalloffStart and lightFalloffRange on the next item are separate keys with a shared
    ''' prefix. Each click adds only its own key.
    ''' </summary>
    Private Sub LightFalloffStartToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LightFalloffStartToolStripMenuItem.Click
        txtNote.Text &= "lightFalloffStart = "
    End Sub

    Private Sub LightFalloffRangeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LightFalloffRangeToolStripMenuItem.Click
        txtNote.Text &= "lightFalloffRange = "
    End Sub

    ''' <summary>
    ''' lifeSpan keeps its capital S inside the literal. The casing of every key comes from its
    ''' string, not from the menu item, so lifeSpan and LifeSpan are not interchangeable here.
    ''' </summary>
    Private Sub LifeSpanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LifeSpanToolStripMenuItem.Click
        txtNote.Text &= "lifeSpan = "
    End Sub

    ''' <summary>
    ''' shotSpeed ends in a bare equals and space, like shotDelay. The speed is typed straight after
    ''' it.
    ''' </summary>
    Private Sub ShotSpeedToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShotSpeedToolStripMenuItem.Click
        txtNote.Text &= "shotSpeed = "
    End Sub

    ''' <summary>
    ''' The handler name ends in 1, but the key is plain Sprite. The number belongs only to the menu
    ''' item's name and never reaches the note.
    ''' </summary>
    Private Sub SpriteToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpriteToolStripMenuItem1.Click
        ' Sprite, Radius and Length are appended with a capital first letter, while nearby keys
        ' start lowercase. Each string is copied verbatim, so any change to its casing changes the
        ' note.
        txtNote.Text &= "Sprite = """
    End Sub

    ''' <summary>
    ''' shotColor, like lightColor, opens no quote. Whatever colour text follows must be typed
    ''' without relying on a closing quote from a value item.
    ''' </summary>
    Private Sub ShotColorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShotColorToolStripMenuItem.Click
        txtNote.Text &= "shotColor = "
    End Sub

    Private Sub RadiusToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadiusToolStripMenuItem.Click
        txtNote.Text &= "Radius = "
    End Sub

    ''' <summary>
    ''' spriteDuration keeps its lowercase s even though the related key Sprite starts with a
    ''' capital. The note therefore gets two differently cased keys for related settings.
    ''' </summary>
    Private Sub SpriteDurationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpriteDurationToolStripMenuItem.Click
        txtNote.Text &= "spriteDuration = "
    End Sub

    ''' <summary>
    ''' Length, like Radius, starts with a capital letter. Changing it to length would change the
    ''' key written into the note.
    ''' </summary>
    Private Sub LengthToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LengthToolStripMenuItem.Click
        txtNote.Text &= "Length = "
    End Sub

    ''' <summary>
    ''' The handler name ends in 2 and spells Classlabel, but the appended key is classLabel with a
    ''' capital L. The menu item's name has no effect on the text.
    ''' </summary>
    Private Sub ClasslabelToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClasslabelToolStripMenuItem2.Click
        txtNote.Text &= "classLabel = """
    End Sub

    Private Sub CannonToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CannonToolStripMenuItem.Click
        ' From here on the items append a bare name plus a closing quote and no key. They only
        ' make a balanced pair after a key that ended in an opening quote. For example, classLabel
        ' = " followed by this item gives classLabel = "cannon".
        txtNote.Text &= "cannon"""
    End Sub

    ''' <summary>
    ''' areacannon is one lowercase word with no separator between area and cannon. The cannon item
    ''' above is a separate literal, and neither is built from the other.
    ''' </summary>
    Private Sub AreaCannonToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AreaCannonToolStripMenuItem.Click
        txtNote.Text &= "areacannon"""
    End Sub

    ''' <summary>
    ''' launcher ends in a closing quote like the other bare names. It only forms a pair after
    ''' classLabel = " or another key that leaves a quote open.
    ''' </summary>
    Private Sub LauncherToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LauncherToolStripMenuItem.Click
        txtNote.Text &= "launcher"""
    End Sub

    ''' <summary>
    ''' areamissile follows the same pattern as areacannon: area joined directly to the name, all
    ''' lowercase, and one closing quote at the end.
    ''' </summary>
    Private Sub AreamissileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AreamissileToolStripMenuItem.Click
        txtNote.Text &= "areamissile"""
    End Sub
    ''' <summary>
    ''' toggleweapon is appended as a single lowercase word. Its handler has no blank line before
    ''' it, which has no effect on how it runs.
    ''' </summary>
    Private Sub ToggleweaponToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToggleweaponToolStripMenuItem.Click
        txtNote.Text &= "toggleweapon"""
    End Sub

    ''' <summary>
    ''' This is not the same item as PhaserToolStripMenuItem above. That one appends phaser.odf with
    ''' a quote, and this one appends the bare name phaser with a quote. Keep the two strings apart
    ''' when editing either menu.
    ''' </summary>
    Private Sub PhaserToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PhaserToolStripMenuItem1.Click
        txtNote.Text &= "phaser"""
    End Sub

    ''' <summary>
    ''' photontorpedo is one word with no extension, while photon.odf near the top carries .odf. The
    ''' two items write different text even after the same key.
    ''' </summary>
    Private Sub PhotontorpedoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PhotontorpedoToolStripMenuItem.Click
        txtNote.Text &= "photontorpedo"""
    End Sub

    ''' <summary>
    ''' pphaser keeps its doubled leading p. A plain search for phaser in this code matches this
    ''' literal as well as phaser.odf, phasero.odf and the bare phaser, so a bulk edit would hit all
    ''' four.
    ''' </summary>
    Private Sub PphaserToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PphaserToolStripMenuItem.Click
        txtNote.Text &= "pphaser"""
    End Sub


    ''' <summary>
    ''' hitChance opens no quote and carries no default. The form does not check that the text typed
    ''' after it is a number or within any range.
    ''' </summary>
    Private Sub HitChanceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HitChanceToolStripMenuItem.Click
        txtNote.Text &= "hitChance = "
    End Sub

    ''' <summary>
    ''' specialEnergyCost is a numeric-style key. Its value is typed at the end of the text straight
    ''' after the click.
    ''' </summary>
    Private Sub SpecialEnergyCostToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecialEnergyCostToolStripMenuItem.Click
        txtNote.Text &= "specialEnergyCost = "
    End Sub

    ''' <summary>
    ''' impulseToHitModifier and toHitImpulseModifier, two handlers down, use the same words in a
    ''' different order and are distinct keys. Picking the wrong menu item puts the other key into
    ''' the note.
    ''' </summary>
    Private Sub ImpulseToHitModifierToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImpulseToHitModifierToolStripMenuItem.Click
        txtNote.Text &= "impulseToHitModifier = "
    End Sub

    ''' <summary>
    ''' stopToHitModifier pairs with toHitStopModifier further down in the same way. The order of
    ''' the words in the literal is the only thing that separates the two keys.
    ''' </summary>
    Private Sub StopToHitModifierToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StopToHitModifierToolStripMenuItem.Click
        txtNote.Text &= "stopToHitModifier = "
    End Sub

    Private Sub ToHitImpulseModifierToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToHitImpulseModifierToolStripMenuItem.Click
        txtNote.Text &= "toHitImpulseModifier = "
    End Sub

    Private Sub ToHitStopModifierToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToHitStopModifierToolStripMenuItem.Click
        txtNote.Text &= "toHitStopModifier = "
    End Sub

    ''' <summary>
    ''' buildItemx ends in an opening quote, so a value item clicked next completes it. For example,
    ''' the phaser.odf item right after this one gives buildItemx = "phaser.odf".
    ''' </summary>
    Private Sub BuildItemToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BuildItemToolStripMenuItem.Click
        ' The x in buildItemx is part of the literal and is inserted as is; no code here replaces
        ' it.
        txtNote.Text &= "buildItemx = """
    End Sub

    ''' <summary>
    ''' The menu item is named WorkerBee, but the key it appends is workerBeeName, and it ends in an
    ''' opening quote.
    ''' </summary>
    Private Sub WorkerBeeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WorkerBeeToolStripMenuItem.Click
        txtNote.Text &= "workerBeeName = """
    End Sub

    ''' <summary>
    ''' The menu item is named only WeldingBeam, yet the appended key is weldingBeamWidth, a
    ''' numeric-style key with no quote. WeldingBeamSprite further down is the quoted key.
    ''' </summary>
    Private Sub WeldingBeamToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WeldingBeamToolStripMenuItem.Click
        txtNote.Text &= "weldingBeamWidth = "
    End Sub


    ''' <summary>
    ''' The literal is shockwavexplode, with a single e where the two words meet. fireballexplode
    ''' and omegaexplode below keep the full explode, so each string must be matched exactly as
    ''' written.
    ''' </summary>
    Private Sub ShockwavexplodeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShockwavexplodeToolStripMenuItem.Click
        txtNote.Text &= "shockwavexplode"""
    End Sub

    Private Sub FireballexplodeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FireballexplodeToolStripMenuItem.Click
        txtNote.Text &= "fireballexplode"""
    End Sub

    Private Sub OmegaexplodeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OmegaexplodeToolStripMenuItem.Click
        txtNote.Text &= "omegaexplode"""
    End Sub

    ''' <summary>
    ''' curHealth and curShields on the next item are bare numeric-style keys. The starting figures
    ''' are typed by the modder after each click.
    ''' </summary>
    Private Sub CurHealthToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CurHealthToolStripMenuItem.Click
        txtNote.Text &= "curHealth = "
    End Sub

    Private Sub CurShieldsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CurShieldsToolStripMenuItem.Click
        txtNote.Text &= "curShields = "
    End Sub

    ''' <summary>
    ''' accelcannon is one of the bare value items. It gets its meaning only from the key before it,
    ''' since nothing here pairs a value with a particular key.
    ''' </summary>
    Private Sub AccelcannonToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AccelcannonToolStripMenuItem.Click
        txtNote.Text &= "accelcannon"""
    End Sub

    Private Sub AntimineToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AntimineToolStripMenuItem.Click
        txtNote.Text &= "antimine"""
    End Sub

    ''' <summary>
    ''' biopulse is appended all lowercase, even though the handler name capitalises its first
    ''' letter as usual for menu items.
    ''' </summary>
    Private Sub BiopulseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BiopulseToolStripMenuItem.Click
        txtNote.Text &= "biopulse"""
    End Sub

    Private Sub BorgboreToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BorgboreToolStripMenuItem.Click
        txtNote.Text &= "borgbore"""
    End Sub

    Private Sub ChainpulsarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChainpulsarToolStripMenuItem.Click
        txtNote.Text &= "chainpulsar"""
    End Sub

    Private Sub ContainbreachToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContainbreachToolStripMenuItem.Click
        txtNote.Text &= "containbreach"""
    End Sub

    Private Sub DeathchantToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeathchantToolStripMenuItem.Click
        txtNote.Text &= "deathchant"""
    End Sub

    ''' <summary>
    ''' The underscore in drones_weapon is part of the literal, though the handler name drops it.
    ''' holding_bm, shield_disruptor, tech_assim_beam, hologen_weapon, speed_boost, tractor_bm,
    ''' ionstorm_obj, ionstorm_tp, u_ball_obj and trans_rift follow the same pattern.
    ''' </summary>
    Private Sub DronesweaponToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DronesweaponToolStripMenuItem.Click
        txtNote.Text &= "drones_weapon"""
    End Sub

    Private Sub FluxwaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FluxwaveToolStripMenuItem.Click
        txtNote.Text &= "fluxwave"""
    End Sub

    Private Sub GravmineToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GravmineToolStripMenuItem.Click
        txtNote.Text &= "gravmine"""
    End Sub

    Private Sub HoldingbmToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HoldingbmToolStripMenuItem.Click
        txtNote.Text &= "holding_bm"""
    End Sub

    Private Sub HoloemitterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HoloemitterToolStripMenuItem.Click
        txtNote.Text &= "holoemitter"""
    End Sub

    ''' <summary>
    ''' insanity is appended as a plain lowercase word followed by one closing quote, the same shape
    ''' as the other bare names.
    ''' </summary>
    Private Sub InsanityToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InsanityToolStripMenuItem.Click
        txtNote.Text &= "insanity"""
    End Sub

    ''' <summary>
    ''' Mixed-case names such as KlingonCommandoTeam and RomulanSpy are appended exactly as written,
    ''' case and all.
    ''' </summary>
    Private Sub KlingonCommandoTeamToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KlingonCommandoTeamToolStripMenuItem.Click
        txtNote.Text &= "KlingonCommandoTeam"""
    End Sub

    Private Sub ManheimeffectToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ManheimeffectToolStripMenuItem.Click
        txtNote.Text &= "manheimeffect"""
    End Sub

    ''' <summary>
    ''' micro is among the shortest values here. Like every bare name, it adds no key, no space and
    ''' no line break.
    ''' </summary>
    Private Sub MicroToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MicroToolStripMenuItem.Click
        txtNote.Text &= "micro"""
    End Sub

    Private Sub MinelayerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MinelayerToolStripMenuItem.Click
        txtNote.Text &= "minelayer"""
    End Sub

    Private Sub PlasmacannonToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlasmacannonToolStripMenuItem.Click
        txtNote.Text &= "plasmacannon"""
    End Sub

    Private Sub PolerontorpedoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PolerontorpedoToolStripMenuItem.Click
        txtNote.Text &= "polerontorpedo"""
    End Sub

    ''' <summary>
    ''' psiDisrupt starts lowercase with a capital D, while PsyconicBlast on the next item starts
    ''' uppercase. Each literal keeps its own casing.
    ''' </summary>
    Private Sub PsiDisruptToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PsiDisruptToolStripMenuItem.Click
        txtNote.Text &= "psiDisrupt"""
    End Sub

    Private Sub PsychonicBlastToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PsychonicBlastToolStripMenuItem.Click
        ' The menu item is named PsychonicBlast, but the appended text is PsyconicBlast. The note
        ' gets the string's spelling, not the menu's.
        txtNote.Text &= "PsyconicBlast"""
    End Sub

    Private Sub RangedobjectaffectorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RangedobjectaffectorToolStripMenuItem.Click
        txtNote.Text &= "rangedobjectaffector"""
    End Sub

    Private Sub ShielddisruptorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShielddisruptorToolStripMenuItem.Click
        txtNote.Text &= "shield_disruptor"""
    End Sub

    ''' <summary>
    ''' shieldh and shieldinv further down are unrelated literals that share a prefix. Neither is
    ''' built from the other.
    ''' </summary>
    Private Sub ShieldhToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShieldhToolStripMenuItem.Click
        txtNote.Text &= "shieldh"""
    End Sub

    Private Sub ShieldremovingtorpedoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShieldremovingtorpedoToolStripMenuItem.Click
        txtNote.Text &= "shieldremovingtorpedo"""
    End Sub

    Private Sub TargNebToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TargNebToolStripMenuItem.Click
        txtNote.Text &= "TargNeb"""
    End Sub

    ''' <summary>
    ''' tech_assim_beam and techassim on the next item differ in their underscores and in the
    ''' trailing beam. They are separate strings.
    ''' </summary>
    Private Sub TechassimbeamToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TechassimbeamToolStripMenuItem.Click
        txtNote.Text &= "tech_assim_beam"""
    End Sub

    Private Sub TechassimToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TechassimToolStripMenuItem.Click
        txtNote.Text &= "techassim"""
    End Sub

    Private Sub WarpcoreoverloadToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WarpcoreoverloadToolStripMenuItem.Click
        txtNote.Text &= "warpcoreoverload"""
    End Sub

    Private Sub BorgenergyemitterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BorgenergyemitterToolStripMenuItem.Click
        txtNote.Text &= "borgenergyemitter"""
    End Sub

    Private Sub EsconverterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EsconverterToolStripMenuItem.Click
        txtNote.Text &= "esconverter"""
    End Sub

    Private Sub FedrepairteamToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FedrepairteamToolStripMenuItem.Click
        txtNote.Text &= "fedrepairteam"""
    End Sub


    Private Sub FedshieldemitterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FedshieldemitterToolStripMenuItem.Click
        txtNote.Text &= "fedshieldemitter"""
    End Sub

    ''' <summary>
    ''' HoloGenerator is written in mixed case, while hologen_weapon on the next item is lowercase
    ''' with an underscore. The two are different values despite the shared start.
    ''' </summary>
    Private Sub HoloGeneratorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HoloGeneratorToolStripMenuItem.Click
        txtNote.Text &= "HoloGenerator"""
    End Sub

    Private Sub HologenweaponToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HologenweaponToolStripMenuItem.Click
        txtNote.Text &= "hologen_weapon"""
    End Sub

    Private Sub MyotronToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyotronToolStripMenuItem.Click
        txtNote.Text &= "myotron"""
    End Sub

    ''' <summary>
    ''' PDLBeam and PointDefenseLaser on the next item are two separate literals in mixed case. Each
    ''' writes its own text.
    ''' </summary>
    Private Sub PDLBeamToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PDLBeamToolStripMenuItem.Click
        txtNote.Text &= "PDLBeam"""
    End Sub

    Private Sub PointDefenseLaserToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PointDefenseLaserToolStripMenuItem.Click
        txtNote.Text &= "PointDefenseLaser"""
    End Sub

    Private Sub PosijammerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PosijammerToolStripMenuItem.Click
        txtNote.Text &= "posijammer"""
    End Sub

    Private Sub ReflectweaponToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReflectweaponToolStripMenuItem.Click
        txtNote.Text &= "reflectweapon"""
    End Sub

    Private Sub RegenerationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegenerationToolStripMenuItem.Click
        txtNote.Text &= "regeneration"""
    End Sub

    Private Sub RemodulationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemodulationToolStripMenuItem.Click
        txtNote.Text &= "remodulation"""
    End Sub

    Private Sub RfieldToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RfieldToolStripMenuItem.Click
        txtNote.Text &= "rfield"""
    End Sub

    Private Sub RomulanSpyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RomulanSpyToolStripMenuItem.Click
        txtNote.Text &= "RomulanSpy"""
    End Sub

    Private Sub ShieldinvToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShieldinvToolStripMenuItem.Click
        txtNote.Text &= "shieldinv"""
    End Sub

    ''' <summary>
    ''' cloakingdevice, detectcloak and phasecloakdevice share the word cloak but are three
    ''' independent literals.
    ''' </summary>
    Private Sub CloakingdeviceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloakingdeviceToolStripMenuItem.Click
        txtNote.Text &= "cloakingdevice"""
    End Sub

    Private Sub DetectcloakToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DetectcloakToolStripMenuItem.Click
        txtNote.Text &= "detectcloak"""
    End Sub

    Private Sub PhasecloakdeviceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PhasecloakdeviceToolStripMenuItem.Click
        txtNote.Text &= "phasecloakdevice"""
    End Sub

    ''' <summary>
    ''' ColonizerPod starts with a capital letter, while colonybm on the next item is lowercase.
    ''' Each is copied exactly as written.
    ''' </summary>
    Private Sub ColonizerPodToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColonizerPodToolStripMenuItem.Click
        txtNote.Text &= "ColonizerPod"""
    End Sub

    Private Sub ColonybmToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColonybmToolStripMenuItem.Click
        txtNote.Text &= "colonybm"""
    End Sub

    Private Sub FusingweaponToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FusingweaponToolStripMenuItem.Click
        txtNote.Text &= "fusingweapon"""
    End Sub

    Private Sub MinebmToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MinebmToolStripMenuItem.Click
        txtNote.Text &= "minebm"""
    End Sub

    ''' <summary>
    ''' resourceExtractionBeam uses camel case with a lowercase first letter, unlike the mixed-case
    ''' names that start with a capital.
    ''' </summary>
    Private Sub ResourceExtractionBeamToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResourceExtractionBeamToolStripMenuItem.Click
        txtNote.Text &= "resourceExtractionBeam"""
    End Sub

    Private Sub SelfdestructToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelfdestructToolStripMenuItem.Click
        txtNote.Text &= "selfdestruct"""
    End Sub

    Private Sub SeparatingweaponToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeparatingweaponToolStripMenuItem.Click
        ' The literal seperatingweapon, not the handler name, decides the inserted text. Editing
        ' the spelling changes what the modder's file receives.
        txtNote.Text &= "seperatingweapon"""
    End Sub

    Private Sub SpeedboostToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpeedboostToolStripMenuItem.Click
        txtNote.Text &= "speed_boost"""
    End Sub

    Private Sub TractorbmToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TractorbmToolStripMenuItem.Click
        txtNote.Text &= "tractor_bm"""
    End Sub

    Private Sub IonstormobjToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IonstormobjToolStripMenuItem.Click
        txtNote.Text &= "ionstorm_obj"""
    End Sub

    Private Sub IonstormtpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IonstormtpToolStripMenuItem.Click
        txtNote.Text &= "ionstorm_tp"""
    End Sub

    ''' <summary>
    ''' NebCreator and NebGeneration start with a capital, while nebulaflux between them is all
    ''' lowercase. The casing comes only from each literal.
    ''' </summary>
    Private Sub NebCreatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NebCreatorToolStripMenuItem.Click
        txtNote.Text &= "NebCreator"""
    End Sub

    Private Sub NebulafluxToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NebulafluxToolStripMenuItem.Click
        txtNote.Text &= "nebulaflux"""
    End Sub

    Private Sub NebGenerationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NebGenerationToolStripMenuItem.Click
        txtNote.Text &= "NebGeneration"""
    End Sub

    Private Sub QuantumeffectToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuantumeffectToolStripMenuItem.Click
        txtNote.Text &= "quantumeffect"""
    End Sub

    Private Sub UtribeamToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UtribeamToolStripMenuItem.Click
        txtNote.Text &= "utribeam"""
    End Sub

    ''' <summary>
    ''' u_ball_obj keeps both underscores. utribeam on the item before it has none.
    ''' </summary>
    Private Sub UballobjToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UballobjToolStripMenuItem.Click
        txtNote.Text &= "u_ball_obj"""
    End Sub

    Private Sub ClairvoyanceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClairvoyanceToolStripMenuItem.Click
        txtNote.Text &= "clairvoyance"""
    End Sub

    Private Sub CvoyantLinkToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CvoyantLinkToolStripMenuItem.Click
        txtNote.Text &= "CvoyantLink"""
    End Sub

    Private Sub NanitesordnanceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NanitesordnanceToolStripMenuItem.Click
        txtNote.Text &= "nanitesordnance"""
    End Sub

    Private Sub OverrideToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OverrideToolStripMenuItem.Click
        txtNote.Text &= "override"""
    End Sub

    ''' <summary>
    ''' trans_rift and transRiftWeapon on the next item are separate values. One uses an underscore,
    ''' and the other uses camel case with an added Weapon.
    ''' </summary>
    Private Sub TransriftToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TransriftToolStripMenuItem.Click
        txtNote.Text &= "trans_rift"""
    End Sub

    Private Sub TransRiftWeaponToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TransRiftWeaponToolStripMenuItem.Click
        txtNote.Text &= "transRiftWeapon"""
    End Sub

    Private Sub TranswarpconduitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TranswarpconduitToolStripMenuItem.Click
        txtNote.Text &= "transwarpconduit"""
    End Sub

    Private Sub TranswarpdriveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TranswarpdriveToolStripMenuItem.Click
        txtNote.Text &= "transwarpdrive"""
    End Sub

    Private Sub WormholegenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WormholegenToolStripMenuItem.Click
        txtNote.Text &= "wormholegen"""
    End Sub

    Private Sub BlackholecreatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BlackholecreatorToolStripMenuItem.Click
        txtNote.Text &= "blackholecreator"""
    End Sub

    Private Sub RepulsionwaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RepulsionwaveToolStripMenuItem.Click
        txtNote.Text &= "repulsionwave"""
    End Sub

    ''' <summary>
    ''' The handler name ends in 1, but the appended value is the plain word temporal with a closing
    ''' quote.
    ''' </summary>
    Private Sub TemporalToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TemporalToolStripMenuItem1.Click
        txtNote.Text &= "temporal"""
    End Sub


    ''' <summary>
    ''' The menu item is named NumWorkerBees, but the key is spelled out in full as
    ''' numberOfWorkerBees. It opens no quote.
    ''' </summary>
    Private Sub NumWorkerBeesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumWorkerBeesToolStripMenuItem.Click
        txtNote.Text &= "numberOfWorkerBees = "
    End Sub

    Private Sub WorkerBeeHardpointsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WorkerBeeHardpointsToolStripMenuItem.Click
        ' Unlike numberOfWorkerBees above, this key ends in an opening quote, like the other
        ' string keys. The value typed after it needs a closing quote from the modder or from a
        ' value item.
        txtNote.Text &= "workerBeeHardpoints = """
    End Sub

    ''' <summary>
    ''' WeldingBeamSprite starts with a capital W, while weldingBeamWidth starts lowercase. The two
    ''' welding keys therefore differ in case as well as in their quoting.
    ''' </summary>
    Private Sub WeldingBeamSpriteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WeldingBeamSpriteToolStripMenuItem.Click
        txtNote.Text &= "WeldingBeamSprite = """
    End Sub

    ''' <summary>
    ''' animateBees ends in a bare equals and space with no default, unlike the #f keys further
    ''' down. Its value is whatever the modder types.
    ''' </summary>
    Private Sub AnimateBeesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnimateBeesToolStripMenuItem.Click
        txtNote.Text &= "animateBees = "
    End Sub

    ''' <summary>
    ''' timeUntilTakeoff, timeWelding and timeUntilClosure are three separate numeric-style keys.
    ''' Each click adds one of them.
    ''' </summary>
    Private Sub TimeUntilTakeoffToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimeUntilTakeoffToolStripMenuItem.Click
        txtNote.Text &= "timeUntilTakeoff = "
    End Sub

    Private Sub TimeWeldingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimeWeldingToolStripMenuItem.Click
        txtNote.Text &= "timeWelding = "
    End Sub

    Private Sub TimeUntilClosureToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimeUntilClosureToolStripMenuItem.Click
        txtNote.Text &= "timeUntilClosure = "
    End Sub

    Private Sub ShieldDelayToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShieldDelayToolStripMenuItem.Click
        ' Unlike most keys, this one already carries a value: the literal #f after the equals
        ' sign. A number typed after it lands behind #f unless the modder removes or replaces it.
        txtNote.Text &= "shieldDelay = #f"
    End Sub

    ''' <summary>
    ''' Like shieldDelay, rangeScan carries #f. Clicking rangeScan and then damagedScan gives
    ''' rangeScan = #fdamagedScan = #f on a single line.
    ''' </summary>
    Private Sub RangeScanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RangeScanToolStripMenuItem.Click
        txtNote.Text &= "rangeScan = #f"
    End Sub

    ''' <summary>
    ''' colonists opens no quote and has no default. The count is typed straight after it.
    ''' </summary>
    Private Sub ColonistsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColonistsToolStripMenuItem.Click
        txtNote.Text &= "colonists = "
    End Sub

    Private Sub DamagedScanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DamagedScanToolStripMenuItem.Click
        txtNote.Text &= "damagedScan = #f"
    End Sub

    ''' <summary>
    ''' canOnlyAttackPlanets and isHero end in a bare equals and space, with no #f, unlike
    ''' shieldDelay, rangeScan and damagedScan.
    ''' </summary>
    Private Sub CanOnlyAttackPlanetsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CanOnlyAttackPlanetsToolStripMenuItem.Click
        txtNote.Text &= "canOnlyAttackPlanets = "
    End Sub

    Private Sub IsHeroToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IsHeroToolStripMenuItem.Click
        txtNote.Text &= "isHero = "
    End Sub

    ''' <summary>
    ''' label is a separate key from classLabel, and both end in an opening quote. A case-sensitive
    ''' search for label = does not find classLabel, because of its capital L.
    ''' </summary>
    Private Sub LabelToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelToolStripMenuItem.Click
        txtNote.Text &= "label = """
    End Sub

    ''' <summary>
    ''' resourcesCanHandle ends in an opening quote. Its value is closed either by a value item or
    ''' by a quote the modder types.
    ''' </summary>
    Private Sub ResourcesCanHandleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResourcesCanHandleToolStripMenuItem.Click
        txtNote.Text &= "resourcesCanHandle = """
    End Sub

    ''' <summary>
    ''' maxDilitium, maxMetal, maxLatinum and maxBiomatter end in a bare equals and space with no
    ''' default. The dilitium, metal and latinum transfer-rate keys at the end come with #f instead.
    ''' </summary>
    Private Sub MaxDilithiumToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaxDilithiumToolStripMenuItem.Click
        txtNote.Text &= "maxDilitium = "
    End Sub

    Private Sub MaxMetalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaxMetalToolStripMenuItem.Click
        txtNote.Text &= "maxMetal = "
    End Sub

    Private Sub MaxLatinumToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaxLatinumToolStripMenuItem.Click
        txtNote.Text &= "maxLatinum = "
    End Sub

    Private Sub MaxBiomatterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaxBiomatterToolStripMenuItem.Click
        txtNote.Text &= "maxBiomatter = "
    End Sub

    Private Sub DilithiumTransferRateToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DilithiumTransferRateToolStripMenuItem1.Click
        ' The key is spelled dilitiumTransferRate, matching maxDilitium rather than the Dilithium
        ' in the handler name. Like the other transfer rates, it arrives with #f already filled
        ' in.
        txtNote.Text &= "dilitiumTransferRate = #f"
    End Sub

    ''' <summary>
    ''' The handler name ends in 1, but the key is plain metalTransferRate. Like its neighbours, it
    ''' adds #f right after the equals sign.
    ''' </summary>
    Private Sub MetalTransferRateToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MetalTransferRateToolStripMenuItem1.Click
        txtNote.Text &= "metalTransferRate = #f"
    End Sub


    ''' <summary>
    ''' This handler has no trailing 1, unlike the dilithium and metal transfer-rate handlers. Only
    ''' the literal decides the text, so the naming difference does not affect the note.
    ''' </summary>
    Private Sub LatinumTransferRateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LatinumTransferRateToolStripMenuItem.Click
        txtNote.Text &= "latinumTransferRate = #f"
    End Sub

End Class
