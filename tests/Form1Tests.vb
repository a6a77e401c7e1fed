''' <summary>
''' Drives Form1 through its menu items and checks the text each one leaves in txtNote, the files
''' Open and Save read and write, and the dialogs they raise. Clicks that open a modal window go
''' through ClickClosingModal, which answers the window from a timer while the click is still
''' blocked and returns that form, so a message box's private text can be read by reflection.
''' Locking a temp file with FileShare.None is how the Open and Save error paths are reached. Most
''' tests build their own Form1 in a Using block; the first uses the My.Forms default instance.
''' </summary>
Public Class Form1Tests

    ''' <summary>
    ''' Holds the Modal flag of the form ClickClosingModal answered last, so the Help test can check
    ''' it after the click returns; every call that answers a form overwrites it.
    ''' </summary>
    Private wasModal As Boolean

    ' Clicks the item; each modal form that opens meanwhile (file dialog, prompt, MsgBox, Form2) is
    ' answered from a timer that ticks inside its modal loop: for OK its accept button is clicked, as
    ' a user would, else it closes with the given result. The last one answered is returned.
    Private Function ClickClosingModal(item As ToolStripMenuItem, owner As Form, Optional result As DialogResult = DialogResult.OK) As Form
        ' Stays Nothing when no other form appears during the click, which callers read as "no
        ' dialog opened".
        Dim modal As Form = Nothing
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   ' Takes the newest open form that is not the owner; with one
                                   ' modal at a time, that is the one now blocking the click.
                                   Dim top = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f IsNot owner)
                                   ' The timer keeps ticking every 100 ms until the click returns,
                                   ' so this check stops a form that was already answered from
                                   ' being answered again.
                                   If top Is Nothing OrElse top Is modal Then Return
                                   modal = top
                                   wasModal = top.Modal
                                   If result = DialogResult.OK AndAlso top.AcceptButton IsNot Nothing Then
                                       ' BeginInvoke posts the click so it runs from the modal's
                                       ' own message loop after this tick handler has returned,
                                       ' the same as a real button press.
                                       top.BeginInvoke(New Action(AddressOf top.AcceptButton.PerformClick))
                                   Else
                                       ' Setting DialogResult on a form shown modally ends its
                                       ' modal loop, so Cancel closes the dialog without running
                                       ' its accept action.
                                       top.DialogResult = result
                                   End If
                               End Sub
        timer.Start()
        ' Does not return until the item's handler finishes, including any modal loops it enters;
        ' the timer's ticks are pumped inside those loops, which is what lets them be answered.
        item.PerformClick()
        ' Stopped before returning so no later form, in this test or a following one, is answered
        ' by this timer.
        timer.Stop()
        Return modal
    End Function

    <Fact>
    Public Sub WindowStartsWithMenusAndIcon()
        Dim form = Global.ArmadaSuppliment.My.MyProject.Forms.Form1
        Dim menus = form.MenuStrip1.Items.Cast(Of ToolStripItem)().Select(Function(i) i.Text).ToArray()
        Assert.Equal(New String() {"File", "ODF", "TechTree", "Sprite", "Help"}, menus)
        Assert.NotNull(form.Icon)
        form.Dispose()
    End Sub

    <Fact>
    Public Sub OpenLoadsFileAndReportsFileThatCannotBeOpened()
        Dim path = IO.Path.GetTempFileName()
        ' Lines end in CRLF, and the expected text below keeps them, showing Open puts the file
        ' into the note unchanged.
        IO.File.WriteAllText(path, "unitName = ""ship""" & vbCrLf & "buildTime = 10" & vbCrLf)
        Using form As New Form1()
            form.OpenFileDialog1.FileName = path
            ClickClosingModal(form.OpenToolStripMenuItem, form)
            Assert.Equal("unitName = ""ship""" & vbCrLf & "buildTime = 10" & vbCrLf, form.txtNote.Text)

            ' A file held open by another program cannot be read.
            Dim message As Form
            ' FileShare.None keeps the file locked until End Using, so the Open made inside this
            ' block fails and shows its message box instead of reading.
            Using lock As New IO.FileStream(path, IO.FileMode.Open, IO.FileAccess.ReadWrite, IO.FileShare.None)
                message = ClickClosingModal(form.OpenToolStripMenuItem, form)
            End Using
            Assert.NotNull(message)
            ' The message box form keeps its text in a non-public field named msgbox_text;
            ' reflection reads it from the form ClickClosingModal returned.
            Assert.Equal("error opening file.", message.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(message))
            ' A failed open leaves the note as the last successful open set it.
            Assert.Equal("unitName = ""ship""" & vbCrLf & "buildTime = 10" & vbCrLf, form.txtNote.Text)

            ' Open cancelled after an edit keeps the edit.
            form.txtNote.Text &= "hitPoints = "
            ClickClosingModal(form.OpenToolStripMenuItem, form, DialogResult.Cancel)
            ' EndsWith shows the typed text survives a cancelled dialog rather than being
            ' replaced.
            Assert.EndsWith("hitPoints = ", form.txtNote.Text)
        End Using
        IO.File.Delete(path)
    End Sub

    <Fact>
    Public Sub SaveWritesTheNote()
        Dim path = IO.Path.GetTempFileName()
        Using form As New Form1()
            form.UnitNameToolStripMenuItem.PerformClick()
            form.SaveFileDialog1.FileName = path
            ClickClosingModal(form.SaveToolStripMenuItem, form)
            ' The file holds exactly the note, with no newline added: unitName opens a quote and
            ' stops there.
            Assert.Equal("unitName = """, IO.File.ReadAllText(path))

            ' Save cancelled leaves the file as it was.
            form.HitPointsToolStripMenuItem.PerformClick()
            ClickClosingModal(form.SaveToolStripMenuItem, form, DialogResult.Cancel)
            ' Cancel writes nothing, although the note now also holds the hitPoints key.
            Assert.Equal("unitName = """, IO.File.ReadAllText(path))

            ' A file held open by another program is reported, and the next Save still works.
            Dim message As Form
            Using lock As New IO.FileStream(path, IO.FileMode.Open, IO.FileAccess.ReadWrite, IO.FileShare.None)
                message = ClickClosingModal(form.SaveToolStripMenuItem, form)
            End Using
            Assert.Equal("error saving file.", message.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(message))
            ClickClosingModal(form.SaveToolStripMenuItem, form)
            ' After the failed save the next one writes the whole current note, both keys.
            Assert.Equal("unitName = ""hitPoints = ", IO.File.ReadAllText(path))
        End Using
        ' A file opened and saved unchanged comes back byte for byte the same.
        Dim original = Text.Encoding.ASCII.GetBytes("unitName = ""ship""" & vbCrLf & "buildTime = 10" & vbCrLf)
        IO.File.WriteAllBytes(path, original)
        Using form As New Form1()
            form.OpenFileDialog1.FileName = path
            ClickClosingModal(form.OpenToolStripMenuItem, form)
            form.SaveFileDialog1.FileName = path & ".saved"
            ClickClosingModal(form.SaveToolStripMenuItem, form)
            Assert.Equal(original, IO.File.ReadAllBytes(path & ".saved"))
        End Using
        IO.File.Delete(path & ".saved")
        IO.File.Delete(path)
    End Sub

    <Fact>
    Public Sub CloseClosesTheForm()
        ' No Using here: the test relies on the Close item disposing the form, which IsDisposed
        ' confirms.
        Dim form As New Form1()
        form.CloseToolStripMenuItem.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub InsertItemsAppendToTheNote()
        Using form As New Form1()
            form.BuildTimeToolStripMenuItem.PerformClick()
            form.AddSeperatorToolStripMenuItem1.PerformClick()
            ' The separator follows the key directly; neither item adds a line break.
            Assert.Equal("buildTime = //**********************************************************************", form.txtNote.Text)
            form.txtNote.Text = ""
            form.IncludeToolStripMenuItem1.PerformClick()
            form.BattleodfToolStripMenuItem.PerformClick()
            Assert.Equal("#include ""battle.odf""", form.txtNote.Text)
        End Using
    End Sub

    <Fact>
    Public Sub HelpOpensForm2AsModalDialog()
        Using form As New Form1()
            Dim help = ClickClosingModal(form.HelpToolStripMenuItem, form)
            Assert.IsType(Of Form2)(help)
            Assert.True(wasModal)
        End Using
    End Sub

    <Fact>
    Public Sub TooltipFromResourcesStandsOnItem()
        Using form As New Form1()
            Assert.StartsWith("SPRITE ORDNANCE - ", form.ContainbreachToolStripMenuItem.ToolTipText)
            Assert.Contains(vbCrLf, form.ContainbreachToolStripMenuItem.ToolTipText)
        End Using
    End Sub

    <Fact>
    Public Sub SpriteItemsAppendDirectivesKeysAndTemplates()
        Using form As New Form1()
            form.EmitterToolStripMenuItem1.PerformClick()
            form.SpriteToolStripMenuItem2.PerformClick()
            form.VelocityToolStripMenuItem.PerformClick()
            form.EndemitterToolStripMenuItem.PerformClick()
            form.AutosquareToolStripMenuItem.PerformClick()
            form.ColourLinearToolStripMenuItem.PerformClick()
            form.ToolStripMenuItem2.PerformClick()
            Assert.Equal("@emittersprite = ""velocity = @end_emitter@auto=squarecolour linear0.0", form.txtNote.Text)
            form.txtNote.Text = ""
            form.SPRITEDEFINITIONSToolStripMenuItem.PerformClick()
            ' The template is six tab-separated fields with no trailing tab or newline.
            Assert.Equal("*****" & vbTab & "*****" & vbTab & "0" & vbTab & "0" & vbTab & "0" & vbTab & "0", form.txtNote.Text)
        End Using
    End Sub

    <Fact>
    Public Sub OdfKeyItemsAppendKeys()
        Using form As New Form1()
            form.BaseNameToolStripMenuItem.PerformClick()
            form.AddQuoteMarkToolStripMenuItem.PerformClick()
            form.ScaleSODToolStripMenuItem.PerformClick()
            form.MapIconToolStripMenuItem.PerformClick()
            form.AddQuoteMarkToolStripMenuItem.PerformClick()
            form.HitPointsToolStripMenuItem.PerformClick()
            form.ReplacementclassToolStripMenuItem.PerformClick()
            form.AddQuoteMarkToolStripMenuItem.PerformClick()
            form.ReplacementCreationTypeToolStripMenuItem.PerformClick()
            ' Keys with a text value open a quote mark and AddQuoteMark closes it, giving baseName
            ' = "" while numeric keys such as hitPoints and scaleSOD get none.
            Assert.Equal("baseName = """"scaleSOD = mapIcon = """"hitPoints = replacementclass = """"replacementCreationType = ", form.txtNote.Text)
            ' Each key is spelled as its item names it, in the note and in the tooltip.
            form.txtNote.Text = ""
            form.HashitpointsToolStripMenuItem.PerformClick()
            form.SecondaryBuildItem0ToolStripMenuItem.PerformClick()
            Assert.Equal("has_hitpoints = secondaryBuildItem0 = """, form.txtNote.Text)
            Assert.Equal("dilithiumCost = ", form.DilithiumCostToolStripMenuItem.ToolTipText)
            Assert.Equal("damagedScan = ", form.DamagedScanToolStripMenuItem.ToolTipText)
        End Using
    End Sub

    ''' <summary>
    ''' Walks the menu tree depth first; an item with no drop-down items is a leaf, and OfType skips
    ''' separators and any other non-menu items.
    ''' </summary>
    Private Sub CollectLeaves(items As ToolStripItemCollection, leaves As List(Of ToolStripMenuItem))
        For Each item In items.OfType(Of ToolStripMenuItem)()
            If item.DropDownItems.Count = 0 Then leaves.Add(item) Else CollectLeaves(item.DropDownItems, leaves)
        Next
    End Sub

    <Fact>
    Public Sub EveryInsertItemAppendsText()
        Using form As New Form1()
            Dim leaves As New List(Of ToolStripMenuItem)
            ' File and Help are left out, since their items open dialogs or close the form instead
            ' of inserting text.
            For Each menu In {form.ODFToolStripMenuItem, form.TechTreeToolStripMenuItem, form.SpriteToolStripMenuItem}
                CollectLeaves(menu.DropDownItems, leaves)
            Next
            Dim silent As New List(Of String)
            For Each item In leaves
                ' Cleared before each click so an item that adds nothing is seen on its own, not
                ' hidden by earlier text.
                form.txtNote.Text = ""
                item.PerformClick()
                If form.txtNote.Text = "" Then silent.Add(item.Name)
            Next
            ' Collects every silent item before asserting, so one failure names all of them at
            ' once.
            Assert.True(silent.Count = 0, "No text from: " & String.Join(", ", silent))
        End Using
    End Sub

End Class
