Imports System.Xml

Public Class JobTests
    ''' <summary>
    ''' Default announcement texts that the form shows when the file holds the stock announcement
    ''' buttons, or when defaults are restored. The group box shows the same text as the raid box.
    ''' </summary>
    Private Const RaidDefault As String = "Activating (Spell/CA) on (Character)"
    Private Const TellDefault As String = "Activating (Spell/CA) on you"

    <Fact>
    Public Sub Load_ShowsWhatTheFileHolds()
        ' Each pair of arguments swaps one piece of the file's text for a new one. The asserts
        ' bear this out: `UseNums="False"` becomes `"True"` and the UseNum box ends up checked.
        NewFolder("UseNums=""False""", "UseNums=""True""",
                  "abilityNum=""423701891"" raid=""False"" group=""False""", "abilityNum=""423701891"" raid=""False"" group=""True""",
                  "<Text>Defiler</Text>", "<Text>Healers</Text>")
        ' The answers object is created before the form opens, so its queued replies are ready for
        ' any message box that loading raises. Both objects are disposed when the block ends.
        Using answers As New Answers(), form As RaidAbilitiesEditor.Form1 = Open()
            ' No captions were recorded, so a well-formed, writable file loads without a single
            ' message box.
            Assert.Empty(answers.Captions)
            ' The tab pages must appear in exactly this order.
            Assert.Equal({"RaidAbilities", "RaidAbilities 4-6", "RaidAbilities - Announcements"},
                         Box(Of TabControl)(form, "TabControl1").TabPages.Cast(Of TabPage)().Select(Function(p) p.Text))
            Assert.True(Box(Of CheckBox)(form, "UseNum").Checked)
            Assert.Equal("Dark Heart", Box(Of TextBox)(form, "d1s1").Text)
            Assert.Equal("1852049104", Box(Of TextBox)(form, "d1s1n").Text)
            Assert.Equal("Necromancer", Box(Of TextBox)(form, "d1name").Text)
            ' The swapped slot, with raid false and group true, lands at set 5 slot 2, so only its
            ' group box is checked.
            Assert.True(Box(Of CheckBox)(form, "s5s2g").Checked)
            Assert.False(Box(Of CheckBox)(form, "s5s2r").Checked)
            Assert.Equal("Dire Balm VIII", Box(Of TextBox)(form, "s6s3").Text)
            ' The set name box takes the inner text of the swapped Text element, so Defiler
            ' becomes Healers.
            Assert.Equal("Healers", Box(Of TextBox)(form, "s6name").Text)
            Assert.Equal(RaidDefault, Box(Of TextBox)(form, "RaidText").Text)
            Assert.Equal(RaidDefault, Box(Of TextBox)(form, "GroupText").Text)
            Assert.Equal(TellDefault, Box(Of TextBox)(form, "TellText").Text)
            ' The help text must name the (Spell/CA) placeholder that the announcement boxes use.
            Assert.Contains("(Spell/CA)", Box(Of RichTextBox)(form, "RichTextBox1").Text)
        End Using
    End Sub

    <Fact>
    Public Sub Load_MissingFileClosesTheWindow()
        ' Passing Nothing leaves no file, so loading shows File Not Found and closes the form once
        ' OK is answered.
        NewFolder(Nothing)
        Using answers As New Answers("OK"), form As RaidAbilitiesEditor.Form1 = Open()
            Assert.Equal({"File Not Found"}, answers.Captions)
            Assert.True(form.IsDisposed)
        End Using
    End Sub

    <Fact>
    Public Sub Load_ReadOnlyFileIsMadeWriteableThenLoaded()
        NewFolder()
        ' A read-only file makes loading ask first. Yes clears the attribute, and then OK
        ' dismisses the Success box before the data loads.
        File.SetAttributes(FilePath, FileAttributes.ReadOnly)
        Using answers As New Answers("Yes", "OK"), form As RaidAbilitiesEditor.Form1 = Open()
            Assert.Equal({"File Read Only", "Success"}, answers.Captions)
            Assert.False(New FileInfo(FilePath).IsReadOnly)
            Assert.Equal("Photosynthesis VII", Box(Of TextBox)(form, "s1s1").Text)
        End Using
    End Sub

    <Fact>
    Public Sub Load_BrokenFile_YesRestoresDefaults_NoClosesTheProgram()
        ' Blanking the UseNums attribute makes the file unreadable to the loader.
        NewFolder("UseNums=""False""", "")
        Using answers As New Answers("Yes"), form As RaidAbilitiesEditor.Form1 = Open()
            Assert.Equal({"File Error"}, answers.Captions)
            ' Answering Yes loads the built-in defaults, with Necromancer picked in the default
            ' list.
            Assert.Equal("Necromancer", Box(Of ComboBox)(form, "DefaultDD").SelectedItem)
            Assert.Equal("Dire Balm VIII", Box(Of TextBox)(form, "s6s3").Text)
            Assert.Equal(RaidDefault, Box(Of TextBox)(form, "RaidText").Text)
        End Using
        ' The second open on the same folder shows File Error again, so the Yes answer above
        ' changed only the form and not the file. Answering No leads to Critical Error, and the
        ' form is disposed.
        Using answers As New Answers("No", "OK"), form As RaidAbilitiesEditor.Form1 = Open()
            Assert.Equal({"File Error", "Critical Error"}, answers.Captions)
            Assert.True(form.IsDisposed)
        End Using
    End Sub

    <Fact>
    Public Sub Load_BrokenAnnouncements_YesGivesTheDefault_NoKeepsTheFileText()
        Dim group As String = vbCrLf & "gsay=hi" & vbCrLf
        ' All three announcement buttons get text the loader rejects, so each one raises an Error
        ' box on load.
        NewFolder("<Button Name=""RaidAnnounce"" OnActivate=""", "<Button Name=""RaidAnnounce"" OnActivate=""say hi"" Old=""",
                  "<Button Name=""GroupAnnounce"" OnActivate=""", "<Button Name=""GroupAnnounce"" OnActivate=""&#xD;&#xA;gsay=hi&#xD;&#xA;"" Old=""",
                  "<Button Name=""TellAnnounce"" OnActivate=""", "<Button Name=""TellAnnounce"" OnActivate=""tell R&amp;R"" Old=""")
        ' The replies are used in order. Yes gives the raid box the default. No keeps the group
        ' text and disables its box, with OK on Group Text Error. The same happens for the tell
        ' text. The final OK answers Saved.
        Using answers As New Answers("Yes", "No", "OK", "No", "OK", "OK"), form As RaidAbilitiesEditor.Form1 = Open()
            Assert.Equal(RaidDefault, Box(Of TextBox)(form, "RaidText").Text)
            Assert.False(Box(Of TextBox)(form, "GroupText").Enabled)
            Assert.False(Box(Of TextBox)(form, "TellText").Enabled)
            Box(Of Button)(form, "b_SaveData").PerformClick()
            ' The captions show that each error box is answered before the next button is checked,
            ' and Saved comes last, from the click.
            Assert.Equal({"Error", "Error", "Group Text Error", "Error", "Tell Text Error", "Saved"}, answers.Captions)
        End Using
        Dim saved As New XmlDocument()
        saved.Load(FilePath)
        ' The file's encoded CR LF pair is written back unchanged because the disabled group box
        ' was not rebuilt from the form.
        Assert.Equal(group, saved.SelectSingleNode("//Button[@Name='GroupAnnounce']/@OnActivate").Value)
        ' The escaped ampersand reads back as a plain & once the saved file is parsed.
        Assert.Equal("tell R&R", saved.SelectSingleNode("//Button[@Name='TellAnnounce']/@OnActivate").Value)
    End Sub

    <Fact>
    Public Sub ClassPick_FillsTheSet_CustomBlanksIt()
        NewFolder()
        Using answers As New Answers(), form As RaidAbilitiesEditor.Form1 = Open()
            ' Picking a class fills set 3 with that class's ability names and numbers, and the set
            ' name follows the pick.
            Box(Of ComboBox)(form, "Set3DD").SelectedItem = "Mystic"
            Assert.Equal("Ancestral Ward VII", Box(Of TextBox)(form, "s3s1").Text)
            Assert.Equal("423701891", Box(Of TextBox)(form, "s3s2n").Text)
            Assert.Equal("Ritual Healing VII", Box(Of TextBox)(form, "s3s3").Text)
            Assert.Equal("Mystic", Box(Of TextBox)(form, "s3name").Text)
            ' Custom blanks both the name and number boxes but still writes Custom as the set
            ' name.
            Box(Of ComboBox)(form, "Set3DD").SelectedItem = "Custom"
            Assert.Equal("", Box(Of TextBox)(form, "s3s1").Text)
            Assert.Equal("", Box(Of TextBox)(form, "s3s2n").Text)
            Assert.Equal("Custom", Box(Of TextBox)(form, "s3name").Text)
        End Using
    End Sub

    <Fact>
    Public Sub RestoreDefaults_ResetsTheFormAndLeavesTheFile()
        ' The file is changed so UseNums and the raid flags read True. After the restore they show
        ' False, so the defaults do not come from the file.
        NewFolder("UseNums=""False""", "UseNums=""True""", "raid=""False""", "raid=""True""")
        Dim before As String = File.ReadAllText(FilePath)
        Using answers As New Answers(), form As RaidAbilitiesEditor.Form1 = Open()
            Box(Of ComboBox)(form, "DefaultDD").SelectedItem = "Fury"
            Box(Of TextBox)(form, "TellText").Text = "bye"
            Box(Of Button)(form, "b_RestoreDefaults").PerformClick()
            Assert.False(Box(Of CheckBox)(form, "UseNum").Checked)
            Assert.False(Box(Of CheckBox)(form, "d1s1r").Checked)
            Assert.False(Box(Of CheckBox)(form, "s6s3r").Checked)
            Assert.Equal("Dark Heart", Box(Of TextBox)(form, "d1s1").Text)
            Assert.Equal("Penance VII", Box(Of TextBox)(form, "s4s1").Text)
            Assert.Equal("Defiler", Box(Of TextBox)(form, "s6name").Text)
            Assert.Equal(TellDefault, Box(Of TextBox)(form, "TellText").Text)
        End Using
        ' Restoring defaults touches only the form. The file's text is byte for byte the same.
        Assert.Equal(before, File.ReadAllText(FilePath))
    End Sub

    <Fact>
    Public Sub UndoChanges_ReloadsTheFile()
        NewFolder()
        Using answers As New Answers(), form As RaidAbilitiesEditor.Form1 = Open()
            Box(Of TextBox)(form, "s2s2").Text = "edited"
            Box(Of CheckBox)(form, "s2s2t").Checked = True
            ' Undo reloads from disk, so the unsaved text edit and check box are dropped.
            Box(Of Button)(form, "b_UndoChanges").PerformClick()
            Assert.Equal("Nature's Elixir VII", Box(Of TextBox)(form, "s2s2").Text)
            Assert.False(Box(Of CheckBox)(form, "s2s2t").Checked)
        End Using
    End Sub

    <Fact>
    Public Sub Save_WritesTheFormAndLoadsBackTheSame()
        NewFolder()
        ' Only one reply is queued, because saving raises a single Saved box.
        Using answers As New Answers("OK"), form As RaidAbilitiesEditor.Form1 = Open()
            Box(Of TextBox)(form, "s4s2").Text = "Heal Me"
            Box(Of TextBox)(form, "s4s2n").Text = "123"
            Box(Of CheckBox)(form, "s4s2g").Checked = True
            Box(Of TextBox)(form, "s2name").Text = "Tanks"
            Box(Of CheckBox)(form, "UseNum").Checked = True
            Box(Of TextBox)(form, "RaidText").Text = "Casting (Spell/CA) on (Character) now"
            Box(Of TextBox)(form, "GroupText").Text = "(Spell/CA) is up <3 & ready"
            Box(Of TextBox)(form, "TellText").Text = "Thanks (Character), (Spell/CA) is up"
            Box(Of Button)(form, "b_SaveData").PerformClick()
            Assert.Equal({"Saved"}, answers.Captions)

            Dim saved As New XmlDocument()
            saved.Load(FilePath)
            Assert.Equal("True", saved.DocumentElement.GetAttribute("UseNums"))
            ' The fifth child's second child holds set 4 slot 2, as the values typed into s4s2
            ' show. Its raid flag stays False because only the group box was checked.
            Dim slot As XmlElement = CType(saved.DocumentElement.ChildNodes(4).ChildNodes(1), XmlElement)
            Assert.Equal({"Heal Me", "123", "False", "True"}, {slot.GetAttribute("ability"), slot.GetAttribute("abilityNum"), slot.GetAttribute("raid"), slot.GetAttribute("group")})
            ' The tenth child element holds the name typed for set 2.
            Assert.Equal("Tanks", saved.DocumentElement.ChildNodes(9).InnerText)
            ' The raid text is split into quoted literal chunks joined by ##. (Spell/CA) becomes
            ' Parent.RA and (Character) becomes Parent.Parent.RATar, so "Casting (Spell/CA) on
            ' (Character) now" gives five parts.
            Dim line As String = "raidsay=('Casting ')##(Parent.RA)##(' on ')##(Parent.Parent.RATar)##(' now')" & vbCrLf
            ' The 26th child's OnActivate starts with CR LF, repeats the built line twice, and
            ' ends with Activated=false.
            Assert.Equal(vbCrLf & line & line & "Activated=false" & vbCrLf, saved.DocumentElement.ChildNodes(25).Attributes("OnActivate").Value)

            ' Reloading the saved file must give back every edit, which shows that save and load
            ' are inverses for these fields.
            Box(Of Button)(form, "b_UndoChanges").PerformClick()
            Assert.Equal("Heal Me", Box(Of TextBox)(form, "s4s2").Text)
            Assert.Equal("123", Box(Of TextBox)(form, "s4s2n").Text)
            Assert.True(Box(Of CheckBox)(form, "s4s2g").Checked)
            Assert.Equal("Tanks", Box(Of TextBox)(form, "s2name").Text)
            Assert.True(Box(Of CheckBox)(form, "UseNum").Checked)
            Assert.Equal("Casting (Spell/CA) on (Character) now", Box(Of TextBox)(form, "RaidText").Text)
            ' The characters < and & survive the save and reload without being left escaped.
            Assert.Equal("(Spell/CA) is up <3 & ready", Box(Of TextBox)(form, "GroupText").Text)
            Assert.Equal("Thanks (Character), (Spell/CA) is up", Box(Of TextBox)(form, "TellText").Text)
        End Using
    End Sub

    <Fact>
    Public Sub Close_ClosesTheWindow()
        NewFolder()
        Using answers As New Answers(), form As RaidAbilitiesEditor.Form1 = Open()
            ' The close button disposes the form without raising any message box.
            Box(Of Button)(form, "b_close").PerformClick()
            Assert.True(form.IsDisposed)
        End Using
    End Sub
End Class
