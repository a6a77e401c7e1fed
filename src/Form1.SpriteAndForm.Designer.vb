Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        '
        'AutocolumnToolStripMenuItem
        '
        Me.AutocolumnToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.AutocolumnToolStripMenuItem.Text = "@auto=column"
        '
        'AutoscalarToolStripMenuItem
        '
        Me.AutoscalarToolStripMenuItem.Name = "AutoscalarToolStripMenuItem"
        Me.AutoscalarToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.AutoscalarToolStripMenuItem.Text = "@auto=scalar"
        '
        'KeyframesToolStripMenuItem
        '
        Me.KeyframesToolStripMenuItem.Name = "KeyframesToolStripMenuItem"
        Me.KeyframesToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.KeyframesToolStripMenuItem.Text = "@keyframes"
        '
        'WEAPONToolStripMenuItem
        '
        Me.WEAPONToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WeaponLineToolStripMenuItem, Me.TextureAnimationToolStripMenuItem})
        Me.WEAPONToolStripMenuItem.Name = "WEAPONToolStripMenuItem"
        Me.WEAPONToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.WEAPONToolStripMenuItem.Text = "WEAPON"
        '
        'WeaponLineToolStripMenuItem
        '
        Me.WeaponLineToolStripMenuItem.Name = "WeaponLineToolStripMenuItem"
        Me.WeaponLineToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.WeaponLineToolStripMenuItem.Text = "Weapon Line"
        '
        'TextureAnimationToolStripMenuItem
        '
        Me.TextureAnimationToolStripMenuItem.Name = "TextureAnimationToolStripMenuItem"
        Me.TextureAnimationToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.TextureAnimationToolStripMenuItem.Text = "Texture Animation"
        '
        'ANIMATIONToolStripMenuItem
        '
        Me.ANIMATIONToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AnimationToolStripMenuItem3, Me.FieldToAnimateToolStripMenuItem, Me.KeyframesToolStripMenuItem1, Me.ToolStripMenuItem2, Me.ToolStripMenuItem3, Me.ToolStripMenuItem4})
        Me.ANIMATIONToolStripMenuItem.Name = "ANIMATIONToolStripMenuItem"
        Me.ANIMATIONToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.ANIMATIONToolStripMenuItem.Text = "ANIMATION"
        '
        'AnimationToolStripMenuItem3
        '
        Me.AnimationToolStripMenuItem3.Name = "AnimationToolStripMenuItem3"
        Me.AnimationToolStripMenuItem3.Size = New System.Drawing.Size(160, 22)
        Me.AnimationToolStripMenuItem3.Text = "@animation"
        '
        'FieldToAnimateToolStripMenuItem
        '
        Me.FieldToAnimateToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ColourLinearToolStripMenuItem, Me.ColourStepToolStripMenuItem, Me.DrawLinearToolStripMenuItem, Me.DrawStepToolStripMenuItem})
        Me.FieldToAnimateToolStripMenuItem.Name = "FieldToAnimateToolStripMenuItem"
        Me.FieldToAnimateToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.FieldToAnimateToolStripMenuItem.Text = "field to Animate"
        '
        'ColourLinearToolStripMenuItem
        '
        Me.ColourLinearToolStripMenuItem.Name = "ColourLinearToolStripMenuItem"
        Me.ColourLinearToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.ColourLinearToolStripMenuItem.Text = "colour linear"
        '
        'ColourStepToolStripMenuItem
        '
        Me.ColourStepToolStripMenuItem.Name = "ColourStepToolStripMenuItem"
        Me.ColourStepToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.ColourStepToolStripMenuItem.Text = "colour step"
        '
        'DrawLinearToolStripMenuItem
        '
        Me.DrawLinearToolStripMenuItem.Name = "DrawLinearToolStripMenuItem"
        Me.DrawLinearToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.DrawLinearToolStripMenuItem.Text = "draw linear"
        '
        'DrawStepToolStripMenuItem
        '
        Me.DrawStepToolStripMenuItem.Name = "DrawStepToolStripMenuItem"
        Me.DrawStepToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.DrawStepToolStripMenuItem.Text = "draw step"
        '
        'KeyframesToolStripMenuItem1
        '
        Me.KeyframesToolStripMenuItem1.Name = "KeyframesToolStripMenuItem1"
        Me.KeyframesToolStripMenuItem1.Size = New System.Drawing.Size(160, 22)
        Me.KeyframesToolStripMenuItem1.Text = "@keyframes"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItem2.Text = "0.0"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItem3.Text = "0.0"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItem4.Text = "0.0"
        '
        'EXPLOSIONToolStripMenuItem
        '
        Me.EXPLOSIONToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TextureCustizeAndAnimationToolStripMenuItem, Me.SpritenodeToolStripMenuItem1})
        Me.EXPLOSIONToolStripMenuItem.Name = "EXPLOSIONToolStripMenuItem"
        Me.EXPLOSIONToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.EXPLOSIONToolStripMenuItem.Text = "EXPLOSION"
        '
        'TextureCustizeAndAnimationToolStripMenuItem
        '
        Me.TextureCustizeAndAnimationToolStripMenuItem.Name = "TextureCustizeAndAnimationToolStripMenuItem"
        Me.TextureCustizeAndAnimationToolStripMenuItem.Size = New System.Drawing.Size(227, 22)
        Me.TextureCustizeAndAnimationToolStripMenuItem.Text = "texture custize and animation"
        '
        'SpritenodeToolStripMenuItem1
        '
        Me.SpritenodeToolStripMenuItem1.Name = "SpritenodeToolStripMenuItem1"
        Me.SpritenodeToolStripMenuItem1.Size = New System.Drawing.Size(227, 22)
        Me.SpritenodeToolStripMenuItem1.Text = "@sprite_node"
        '
        'DAMAGEToolStripMenuItem
        '
        Me.DAMAGEToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DamageTextureLineToolStripMenuItem, Me.DamageTextureNodeToolStripMenuItem, Me.DamageTextureNodefirefire2ToolStripMenuItem})
        Me.DAMAGEToolStripMenuItem.Name = "DAMAGEToolStripMenuItem"
        Me.DAMAGEToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.DAMAGEToolStripMenuItem.Text = "DAMAGE"
        '
        'DamageTextureLineToolStripMenuItem
        '
        Me.DamageTextureLineToolStripMenuItem.Name = "DamageTextureLineToolStripMenuItem"
        Me.DamageTextureLineToolStripMenuItem.Size = New System.Drawing.Size(242, 22)
        Me.DamageTextureLineToolStripMenuItem.Text = "damage texture line"
        '
        'DamageTextureNodeToolStripMenuItem
        '
        Me.DamageTextureNodeToolStripMenuItem.Name = "DamageTextureNodeToolStripMenuItem"
        Me.DamageTextureNodeToolStripMenuItem.Size = New System.Drawing.Size(242, 22)
        Me.DamageTextureNodeToolStripMenuItem.Text = "damage texture node (const)"
        '
        'DamageTextureNodefirefire2ToolStripMenuItem
        '
        Me.DamageTextureNodefirefire2ToolStripMenuItem.Name = "DamageTextureNodefirefire2ToolStripMenuItem"
        Me.DamageTextureNodefirefire2ToolStripMenuItem.Size = New System.Drawing.Size(242, 22)
        Me.DamageTextureNodefirefire2ToolStripMenuItem.Text = "damage texture node (fire/fire2)"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'txtNote
        '
        Me.txtNote.Location = New System.Drawing.Point(12, 27)
        Me.txtNote.Name = "txtNote"
        Me.txtNote.Size = New System.Drawing.Size(636, 454)
        Me.txtNote.TabIndex = 1
        Me.txtNote.Text = ""
        '
        'PP125ODFCommandsToolStripMenuItem
        '
        Me.PP125ODFCommandsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MaxBuildNumbersToolStripMenuItem, Me.ReplaceweaponToolStripMenuItem, Me.ReplacementclassToolStripMenuItem, Me.ReplacementkeepNameToolStripMenuItem, Me.ReplacementKeepOwnerToolStripMenuItem, Me.ReplacementClassPositionToolStripMenuItem, Me.ReplacementCreationTypeToolStripMenuItem})
        Me.PP125ODFCommandsToolStripMenuItem.Name = "PP125ODFCommandsToolStripMenuItem"
        Me.PP125ODFCommandsToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.PP125ODFCommandsToolStripMenuItem.Text = "PP 1.2.X ODF Commands"
        Me.PP125ODFCommandsToolStripMenuItem.ToolTipText = "The Patch Project from Fleet " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ops in needed in order for these " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "commands t" & _
            "o work"
        '
        'MaxBuildNumbersToolStripMenuItem
        '
        Me.MaxBuildNumbersToolStripMenuItem.Name = "MaxBuildNumbersToolStripMenuItem"
        Me.MaxBuildNumbersToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.MaxBuildNumbersToolStripMenuItem.Text = "maxBuildableNumber"
        Me.MaxBuildNumbersToolStripMenuItem.ToolTipText = "An ODF command, that allowes to limit the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " number of vessels or stations a player can " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "build of one" & _
            " class."
        '
        'ReplaceweaponToolStripMenuItem
        '
        Me.ReplaceweaponToolStripMenuItem.Name = "ReplaceweaponToolStripMenuItem"
        Me.ReplaceweaponToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.ReplaceweaponToolStripMenuItem.Text = "replaceweapon"
        Me.ReplaceweaponToolStripMenuItem.ToolTipText = resources.GetString("ReplaceweaponToolStripMenuItem.ToolTipText")
        '
        'ReplacementclassToolStripMenuItem
        '
        Me.ReplacementclassToolStripMenuItem.Name = "ReplacementclassToolStripMenuItem"
        Me.ReplacementclassToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.ReplacementclassToolStripMenuItem.Text = "replacementclass"
        Me.ReplacementclassToolStripMenuItem.ToolTipText = resources.GetString("ReplacementclassToolStripMenuItem.ToolTipText")
        '
        'ReplacementkeepNameToolStripMenuItem
        '
        Me.ReplacementkeepNameToolStripMenuItem.Name = "ReplacementkeepNameToolStripMenuItem"
        Me.ReplacementkeepNameToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.ReplacementkeepNameToolStripMenuItem.Text = "replacementkeepName"
        Me.ReplacementkeepNameToolStripMenuItem.ToolTipText = resources.GetString("ReplacementkeepNameToolStripMenuItem.ToolTipText")
        '
        'ReplacementKeepOwnerToolStripMenuItem
        '
        Me.ReplacementKeepOwnerToolStripMenuItem.Name = "ReplacementKeepOwnerToolStripMenuItem"
        Me.ReplacementKeepOwnerToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.ReplacementKeepOwnerToolStripMenuItem.Text = "replacementKeepOwner"
        Me.ReplacementKeepOwnerToolStripMenuItem.ToolTipText = "When enabled the vessel using the weapon " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "won't get replaced but stays. This is useful " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when using the wea" & _
            "pon to launch fighters for " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "example. By default this disabled."
        '
        'ReplacementClassPositionToolStripMenuItem
        '
        Me.ReplacementClassPositionToolStripMenuItem.Name = "ReplacementClassPositionToolStripMenuItem"
        Me.ReplacementClassPositionToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.ReplacementClassPositionToolStripMenuItem.Text = "replacementClassPosition"
        Me.ReplacementClassPositionToolStripMenuItem.ToolTipText = resources.GetString("ReplacementClassPositionToolStripMenuItem.ToolTipText")
        '
        'ReplacementCreationTypeToolStripMenuItem
        '
        Me.ReplacementCreationTypeToolStripMenuItem.Name = "ReplacementCreationTypeToolStripMenuItem"
        Me.ReplacementCreationTypeToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.ReplacementCreationTypeToolStripMenuItem.Text = "replacementCreationType"
        Me.ReplacementCreationTypeToolStripMenuItem.ToolTipText = resources.GetString("ReplacementCreationTypeToolStripMenuItem.ToolTipText")
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(660, 492)
        Me.Controls.Add(Me.txtNote)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(668, 521)
        Me.MinimumSize = New System.Drawing.Size(668, 521)
        Me.Name = "Form1"
        Me.Text = "Star Trek Armada 2: Modding Supplement"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
