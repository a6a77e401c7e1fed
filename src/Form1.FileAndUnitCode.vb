Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        Dim fileText As String = ""
        ' The filter entries are description and pattern pairs separated by bars. The first pair,
        ' ODF, is the one selected by default. The save dialog uses the same list, so keep both in
        ' step.
        OpenFileDialog1.Filter = "ODF Files (*.ODF)|*.ODF|TechTree Files (*.TT)|*.TT|Sprite Files (*.SPR)|*.SPR"
        ' A cancelled dialog loads nothing, so the note keeps any unsaved edits.
        If OpenFileDialog1.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        ' A blank FileName means no file has been chosen, so nothing is read.
        If (OpenFileDialog1.FileName <> "") Then
            Try
                ' A record length of -1 means the default length. The file is read as sequential
                ' text.
                FileOpen(1, OpenFileDialog1.FileName, OpenMode.Input, OpenAccess.Default, OpenShare.Default, -1)
                While Not EOF(1)
                    ' LineInput drops each line's terminator, so CRLF is added back after every
                    ' line, including the last one. A loaded text therefore always ends with a
                    ' line break, and the first inserted snippet starts on a new line.
                    fileText = fileText & LineInput(1) & vbCrLf
                End While
                ' The text box is only assigned after the whole file has been read. If reading
                ' fails, the previous text stays as it was.
                txtNote.Text = fileText
                ' This enables the text box once a file has loaded successfully. A failed load
                ' leaves the Enabled state unchanged.
                txtNote.Enabled = True
            Catch
                ' Any failure while opening or reading ends up here. The user sees only this
                ' message, not the cause.
                MsgBox("error opening file.")
            Finally
                ' Open and Save both use file number 1. Closing it here, on both the success and
                ' the error path, keeps the number free for the next Open or Save call.
                FileClose(1)
            End Try
        End If
    End Sub

    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        SaveFileDialog1.Filter = "ODF Files (*.ODF)|*.ODF|TechTree Files (*.TT)|*.TT|Sprite Files (*.SPR)|*.SPR"
        ' As with Open, a cancelled dialog writes nothing.
        If SaveFileDialog1.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        ' With a blank FileName nothing is written.
        If (SaveFileDialog1.FileName <> "") Then
            Try
                ' Output mode replaces an existing file's contents instead of appending to them.
                FileOpen(1, SaveFileDialog1.FileName, OpenMode.Output, OpenAccess.Default, OpenShare.Default, -1)
                ' Print writes the text exactly as it stands, adding no line break, so a file that is
                ' opened and saved unchanged stays the same.
                Print(1, txtNote.Text)
            Catch
                MsgBox("error saving file.")
            Finally
                ' As in Open, file number 1 is closed on both paths so the next Open or Save can use it.
                FileClose(1)
            End Try
        End If
    End Sub

    Private Sub BattleodfToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BattleodfToolStripMenuItem.Click
        ' The menu items that insert a file name add only the closing quote, so they are meant to
        ' follow an item that leaves a quote open. For example, #include then battle.odf produces
        ' #include "battle.odf".
        txtNote.Text = txtNote.Text + "battle.odf" + Chr(34)
    End Sub

    Private Sub IncludeToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IncludeToolStripMenuItem1.Click
        ' The opening quote is left unclosed, so a file name item can complete the include line.
        txtNote.Text = txtNote.Text + "#include " + Chr(34)
    End Sub

    Private Sub HelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem.Click
        ' ShowDialog is modal, so this form does not respond until Form2 is closed.
        Form2.ShowDialog()
    End Sub

    Private Sub AddQuoteMarkToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddQuoteMarkToolStripMenuItem.Click
        ' This adds a single double quote, used to close a value opened by items such as unitName
        ' or tooltip.
        txtNote.Text = txtNote.Text + Chr(34)
    End Sub


    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        ' Close does not prompt, so text that has not been saved is discarded.
        Close()
    End Sub


    Private Sub Cruise1odfToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cruise1odfToolStripMenuItem.Click
        txtNote.Text = txtNote.Text + "cruise1.odf" + Chr(34)
    End Sub

    Private Sub AssaultodfToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AssaultodfToolStripMenuItem.Click
        txtNote.Text = txtNote.Text + "assault.odf" + Chr(34)
    End Sub

    Private Sub Cruise2odfToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cruise2odfToolStripMenuItem.Click
        txtNote.Text = txtNote.Text + "cruise2.odf" + Chr(34)
    End Sub

    Private Sub Cruise3odfToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cruise3odfToolStripMenuItem.Click
        txtNote.Text = txtNote.Text + "cruise3.odf" + Chr(34)
    End Sub

    Private Sub DestroyodfToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DestroyodfToolStripMenuItem.Click
        txtNote.Text = txtNote.Text + "destroy.odf" + Chr(34)
    End Sub

    Private Sub FrigateodfToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FrigateodfToolStripMenuItem.Click
        txtNote.Text = txtNote.Text + "frigate.odf" + Chr(34)
    End Sub

    Private Sub ScoutBasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScoutBasToolStripMenuItem.Click
        txtNote.Text = txtNote.Text + "scoutBase.odf" + Chr(34)
    End Sub

    Private Sub SpecialodfToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecialodfToolStripMenuItem.Click
        txtNote.Text = txtNote.Text + "special.odf" + Chr(34)
    End Sub

    Private Sub SuperodfToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SuperodfToolStripMenuItem.Click
        txtNote.Text = txtNote.Text + "super.odf" + Chr(34)
    End Sub

    Private Sub StationodfToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StationodfToolStripMenuItem.Click
        txtNote.Text = txtNote.Text + "station.odf" + Chr(34)
    End Sub


    Private Sub TurretodfToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TurretodfToolStripMenuItem.Click
        txtNote.Text = txtNote.Text + "turret.odf" + Chr(34)
    End Sub

    Private Sub BorgstationodfToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BorgstationodfToolStripMenuItem.Click
        txtNote.Text = txtNote.Text + "borgstation.odf" + Chr(34)
    End Sub

    Private Sub PododfToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PododfToolStripMenuItem.Click
        txtNote.Text = txtNote.Text + "pod.odf" + Chr(34)
    End Sub

    Private Sub AddSeperatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddSeperatorToolStripMenuItem.Click
        ' This text must stay identical to the one in AddSeperatorToolStripMenuItem1_Click, so
        ' separators look the same from either menu.
        txtNote.Text = txtNote.Text + "//**********************************************************************"
    End Sub

    Private Sub AddBlankLineToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddBlankLineToolStripMenuItem.Click
        txtNote.Text = txtNote.Text + "*.odf     0     //"
    End Sub

    Private Sub UnitNameToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UnitNameToolStripMenuItem.Click
        ' The key is followed by an opening quote, so the user types the value and then uses Add
        ' Quote Mark to close it.
        txtNote.Text = txtNote.Text + "unitName = " + Chr(34)
    End Sub

    Private Sub TootipToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TootipToolStripMenuItem.Click
        txtNote.Text = txtNote.Text + "tooltip = " + Chr(34)
    End Sub

    Private Sub VerboseTooltipToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VerboseTooltipToolStripMenuItem.Click
        txtNote.Text = txtNote.Text + "verboseTooltip = " + Chr(34)
    End Sub

    Private Sub RaceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RaceToolStripMenuItem.Click
        txtNote.Text = txtNote.Text + "race = " + Chr(34)
    End Sub

    Private Sub BuildTimeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BuildTimeToolStripMenuItem.Click
        ' Numeric settings get no quote, because their value is typed directly after the equals
        ' sign.
        txtNote.Text = txtNote.Text + "buildTime = "
    End Sub

    Private Sub OfficerCostToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OfficerCostToolStripMenuItem.Click
        txtNote.Text = txtNote.Text + "officerCost = "
    End Sub

    Private Sub CrewCostToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CrewCostToolStripMenuItem.Click
        txtNote.Text = txtNote.Text + "crewCost = "
    End Sub

    Private Sub MaximumCrewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaximumCrewToolStripMenuItem.Click
        txtNote.Text = txtNote.Text + "maximumCrew = "
    End Sub

    Private Sub DilithiumCostToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DilithiumCostToolStripMenuItem.Click
        txtNote.Text = txtNote.Text + "dilithiumCost = "
    End Sub

    Private Sub MetalCostToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MetalCostToolStripMenuItem.Click
        txtNote.Text = txtNote.Text + "metalCost = "
    End Sub

    Private Sub LatinumCostToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LatinumCostToolStripMenuItem.Click
        txtNote.Text = txtNote.Text + "latinumCost = "
    End Sub

    Private Sub AddSeperatorToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddSeperatorToolStripMenuItem1.Click
        ' This matches the separator in AddSeperatorToolStripMenuItem_Click, so keep the two
        ' strings identical.
        txtNote.Text = txtNote.Text + "//**********************************************************************"
    End Sub

    Private Sub MaxHealthToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaxHealthToolStripMenuItem.Click
        txtNote.Text = txtNote.Text + "maxHealth = "
    End Sub

    Private Sub ShieldRateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShieldRateToolStripMenuItem.Click
        txtNote.Text = txtNote.Text + "shieldRate = "
    End Sub

    Private Sub ShieldProtectionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShieldProtectionToolStripMenuItem.Click
        txtNote.Text = txtNote.Text + "shieldProtection = "
    End Sub

    Private Sub DilithiumTransferRateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        txtNote.Text = txtNote.Text + "dilithiumTransferRate = "
    End Sub

    Private Sub MetalTransferRateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        txtNote.Text = txtNote.Text + "metalTransferRate = "
    End Sub

    Private Sub LatinumToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        txtNote.Text = txtNote.Text + "latinumTransferRate = "
    End Sub


    Private Sub PossibleCraftNamesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PossibleCraftNamesToolStripMenuItem.Click
        txtNote.Text = txtNote.Text + "possibleCraftNames = "
    End Sub

    Private Sub ShieldGeneratorHitPointsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShieldGeneratorHitPointsToolStripMenuItem.Click
        txtNote.Text = txtNote.Text + "shieldGeneratorHitPoints = "
    End Sub

    Private Sub EnginesHitPointsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnginesHitPointsToolStripMenuItem.Click
        txtNote.Text = txtNote.Text + "enginesHitPoints = "
    End Sub

    Private Sub WeaponsHitPointsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WeaponsHitPointsToolStripMenuItem.Click
        txtNote.Text = txtNote.Text + "weaponsHitPoints = "
    End Sub

    Private Sub LifeSupportHitPointsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LifeSupportHitPointsToolStripMenuItem.Click
        txtNote.Text = txtNote.Text + "lifeSupportHitPoints = "
    End Sub

    Private Sub SensorsHitPointsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SensorsHitPointsToolStripMenuItem.Click
        txtNote.Text = txtNote.Text + "sensorsHitPoints = "
    End Sub

    Private Sub AddNewWeaponToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddNewWeaponToolStripMenuItem.Click
        ' The literal weaponx is appended as written. Nothing here puts a number in place of x.
        txtNote.Text = txtNote.Text + "weaponx = "
    End Sub

    Private Sub AddWaeponHardpointsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddWaeponHardpointsToolStripMenuItem.Click
        ' As with weaponx, the x stays in the text for the user to edit.
        txtNote.Text = txtNote.Text + "weaponHardpointsx = "
    End Sub

    Private Sub AddEngineHardpointsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddEngineHardpointsToolStripMenuItem.Click
        txtNote.Text = txtNote.Text + "enginesTargetHardpoints = "
    End Sub

    Private Sub AddLifeSupportHardpointsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddLifeSupportHardpointsToolStripMenuItem.Click
        txtNote.Text = txtNote.Text + "lifeSupportTargetHardpoints = "
    End Sub

    Private Sub AddWeaponsHardpointsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddWeaponsHardpointsToolStripMenuItem.Click
        txtNote.Text = txtNote.Text + "weaponsTargetHardpoints = "
    End Sub

    Private Sub AddShieldHardpointsToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddShieldHardpointsToolStripMenuItem1.Click
        txtNote.Text = txtNote.Text + "shieldGeneratorTargetHardpoints = "
    End Sub

    Private Sub AddSensorHardpointsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddSensorHardpointsToolStripMenuItem.Click
        txtNote.Text = txtNote.Text + "sensorsTargetHardpoints = "
    End Sub

    Private Sub AddHullHardpointsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddHullHardpointsToolStripMenuItem.Click
        txtNote.Text = txtNote.Text + "hullTargetHardpoints = "
    End Sub

    Private Sub AddCriticalHardpointsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddCriticalHardpointsToolStripMenuItem.Click
        txtNote.Text = txtNote.Text + "criticalTargetHardpoints = "
    End Sub

    Private Sub IntrinsicValueToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IntrinsicValueToolStripMenuItem.Click
        ' This inserts a complete default of 0.0f, so the line is usable without further typing.
        txtNote.Text = txtNote.Text + "intrinsicValue = 0.0f"
    End Sub

    Private Sub AttackPowerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AttackPowerToolStripMenuItem.Click
        txtNote.Text = txtNote.Text + "attackPower = 0.0f"
    End Sub

    Private Sub WeaponYellowToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WeaponYellowToolStripMenuItem.Click
        txtNote.Text = txtNote.Text + "weaponYellow = 0.0f"
    End Sub

    Private Sub WeaponRedToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WeaponRedToolStripMenuItem.Click
        txtNote.Text = txtNote.Text + "weaponRed = 0.0f"
    End Sub


    Private Sub CargoodfToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CargoodfToolStripMenuItem.Click
        txtNote.Text = txtNote.Text + "cargo.odf" + Chr(34)
    End Sub

    Private Sub ConstodfToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConstodfToolStripMenuItem.Click
        txtNote.Text = txtNote.Text + "const.odf" + Chr(34)
    End Sub

    Private Sub FreightodfToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FreightodfToolStripMenuItem.Click
        txtNote.Text = txtNote.Text + "freight.odf" + Chr(34)
    End Sub

    Private Sub ColonyodfToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColonyodfToolStripMenuItem1.Click
        txtNote.Text = txtNote.Text + "colony.odf" + Chr(34)
    End Sub

    Private Sub IncludeToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IncludeToolStripMenuItem4.Click
        txtNote.Text = txtNote.Text + "#include " + Chr(34)
    End Sub

End Class
