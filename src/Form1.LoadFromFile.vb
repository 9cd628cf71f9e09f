' Fills the form's ability controls from the raid-abilities XML file in FetishFolder, finding
' every value by its fixed position in the document tree rather than by element name. The root's
' first seven child elements each hold three slot elements, and each slot's ability, abilityNum,
' raid, group and tell attributes fill one text box, one number box and three check boxes. The
' eighth through fourteenth children hold the block titles. Three later children carry OnActivate
' scripts, which are cut down to the editable raid, group and tell announcement text. Any failure
' outside the announcement steps reaches one handler that offers RestoreDefaults or closes the
' form, while each announcement has its own handler that can reset its text or lock its box.
Imports System.Xml
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Load From File "
    ''' <summary>
    ''' Every path below counts nodes from the root, so the file must keep its exact child order: an
    ''' extra element or comment node anywhere before a target shifts every later position.
    ''' Insignificant whitespace is not a problem, because XmlDocument drops it by default.
    ''' </summary>
    Private Sub LoadFromFile()
        Try
            Dim XDoc2 As New XmlDocument
            ' With no resolver, the loader does not fetch external resources such as DTDs or
            ' external entities, so only this one file is read.
            XDoc2.XmlResolver = Nothing
            XDoc2.Load("file:///" & Replace(FetishFolder, "\", "/") & "/_Fetish_mainhud_raidabilities.xml")

            ' Default Dropdown (Currently Selected)
            DefaultDD.SelectedItem = Nothing

            ' Clear Group Dropdowns
            Set1DD.SelectedItem = Nothing
            ' Clearing the selections before parsing means no dropdown still shows a set chosen
            ' for the previous file.
            Set2DD.SelectedItem = Nothing
            Set3DD.SelectedItem = Nothing
            Set4DD.SelectedItem = Nothing
            Set5DD.SelectedItem = Nothing
            Set6DD.SelectedItem = Nothing

            'Special UseNum Block
            Dim XUseNum As XmlNode
            ' This is the node after the document's first child. When the file starts with an XML
            ' declaration, it is the root element, and every later path starts from it.
            XUseNum = XDoc2.FirstChild.NextSibling
            ' CBool accepts text such as True or False. Any other value throws
            ' InvalidCastException, which skips the rest of the method and goes to the outer
            ' Catch.
            UseNum.Checked = CBool(XUseNum.Attributes("UseNums").Value)
            ' d1 Block
            Dim XD1 As XmlNode
            Dim XD1s1, XD1s2, XD1s3 As XmlNode
            ' The root's first child is block d1, and its first child is slot 1. Adding n
            ' NextSibling steps after root.FirstChild selects block n, which the s1 to s6 blocks
            ' use below.
            XD1s1 = XDoc2.FirstChild.NextSibling.FirstChild.FirstChild
            d1s1.Text = XD1s1.Attributes("ability").Value
            ' abilityNum is copied as plain text, with no check that it is numeric.
            d1s1n.Text = XD1s1.Attributes("abilityNum").Value
            ' If the raid, group or tell attribute is missing, Attributes returns Nothing and
            ' .Value throws NullReferenceException. That failure is not caught locally, so the
            ' controls after this point keep their old values.
            d1s1r.Checked = CBool(XD1s1.Attributes("raid").Value)
            d1s1g.Checked = CBool(XD1s1.Attributes("group").Value)
            d1s1t.Checked = CBool(XD1s1.Attributes("tell").Value)
            ' Slots 2 and 3 are the following siblings of slot 1. If a block has fewer than three
            ' slots, NextSibling is Nothing and the next attribute read throws.
            XD1s2 = XD1s1.NextSibling
            d1s2.Text = XD1s2.Attributes("ability").Value
            d1s2n.Text = XD1s2.Attributes("abilityNum").Value
            d1s2r.Checked = CBool(XD1s2.Attributes("raid").Value)
            d1s2g.Checked = CBool(XD1s2.Attributes("group").Value)
            d1s2t.Checked = CBool(XD1s2.Attributes("tell").Value)
            XD1s3 = XD1s2.NextSibling
            d1s3.Text = XD1s3.Attributes("ability").Value
            d1s3n.Text = XD1s3.Attributes("abilityNum").Value
            d1s3r.Checked = CBool(XD1s3.Attributes("raid").Value)
            d1s3g.Checked = CBool(XD1s3.Attributes("group").Value)
            d1s3t.Checked = CBool(XD1s3.Attributes("tell").Value)
            'd1name
            XD1 = XDoc2.FirstChild.NextSibling.FirstChild.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.FirstChild
            d1name.Text = XD1.InnerText
            ' s1 Block
            Dim XS1 As XmlNode
            Dim XS1s1, XS1s2, XS1s3 As XmlNode
            ' One sibling step gives the block at index 1. Each later block adds one step, so s6
            ' sits at index 6.
            XS1s1 = XDoc2.FirstChild.NextSibling.FirstChild.NextSibling.FirstChild
            s1s1.Text = XS1s1.Attributes("ability").Value
            s1s1n.Text = XS1s1.Attributes("abilityNum").Value
            s1s1r.Checked = CBool(XS1s1.Attributes("raid").Value)
            s1s1g.Checked = CBool(XS1s1.Attributes("group").Value)
            s1s1t.Checked = CBool(XS1s1.Attributes("tell").Value)
            XS1s2 = XS1s1.NextSibling
            s1s2.Text = XS1s2.Attributes("ability").Value
            s1s2n.Text = XS1s2.Attributes("abilityNum").Value
            s1s2r.Checked = CBool(XS1s2.Attributes("raid").Value)
            s1s2g.Checked = CBool(XS1s2.Attributes("group").Value)
            s1s2t.Checked = CBool(XS1s2.Attributes("tell").Value)
            XS1s3 = XS1s2.NextSibling
            s1s3.Text = XS1s3.Attributes("ability").Value
            s1s3n.Text = XS1s3.Attributes("abilityNum").Value
            s1s3r.Checked = CBool(XS1s3.Attributes("raid").Value)
            s1s3g.Checked = CBool(XS1s3.Attributes("group").Value)
            s1s3t.Checked = CBool(XS1s3.Attributes("tell").Value)
            's1name
            XS1 = XDoc2.FirstChild.NextSibling.FirstChild.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.FirstChild
            ' The s1 title is at index 8, one past the d1 title. Each later title adds one more
            ' step, so the s6 title sits at index 13.
            s1name.Text = XS1.InnerText
            ' s2 block
            Dim XS2 As XmlNode
            Dim XS2s1, XS2s2, XS2s3 As XmlNode
            XS2s1 = XDoc2.FirstChild.NextSibling.FirstChild.NextSibling.NextSibling.FirstChild
            s2s1.Text = XS2s1.Attributes("ability").Value
            s2s1n.Text = XS2s1.Attributes("abilityNum").Value
            s2s1r.Checked = CBool(XS2s1.Attributes("raid").Value)
            s2s1g.Checked = CBool(XS2s1.Attributes("group").Value)
            s2s1t.Checked = CBool(XS2s1.Attributes("tell").Value)
            XS2s2 = XS2s1.NextSibling
            s2s2.Text = XS2s2.Attributes("ability").Value
            s2s2n.Text = XS2s2.Attributes("abilityNum").Value
            s2s2r.Checked = CBool(XS2s2.Attributes("raid").Value)
            s2s2g.Checked = CBool(XS2s2.Attributes("group").Value)
            s2s2t.Checked = CBool(XS2s2.Attributes("tell").Value)
            XS2s3 = XS2s2.NextSibling
            s2s3.Text = XS2s3.Attributes("ability").Value
            s2s3n.Text = XS2s3.Attributes("abilityNum").Value
            s2s3r.Checked = CBool(XS2s3.Attributes("raid").Value)
            s2s3g.Checked = CBool(XS2s3.Attributes("group").Value)
            s2s3t.Checked = CBool(XS2s3.Attributes("tell").Value)
            's2name
            XS2 = XDoc2.FirstChild.NextSibling.FirstChild.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.FirstChild
            s2name.Text = XS2.InnerText
            ' s3 Block
            Dim XS3 As XmlNode
            Dim XS3s1, XS3s2, XS3s3 As XmlNode
            XS3s1 = XDoc2.FirstChild.NextSibling.FirstChild.NextSibling.NextSibling.NextSibling.FirstChild
            s3s1.Text = XS3s1.Attributes("ability").Value
            s3s1n.Text = XS3s1.Attributes("abilityNum").Value
            s3s1r.Checked = CBool(XS3s1.Attributes("raid").Value)
            s3s1g.Checked = CBool(XS3s1.Attributes("group").Value)
            s3s1t.Checked = CBool(XS3s1.Attributes("tell").Value)
            XS3s2 = XS3s1.NextSibling
            s3s2.Text = XS3s2.Attributes("ability").Value
            s3s2n.Text = XS3s2.Attributes("abilityNum").Value
            s3s2r.Checked = CBool(XS3s2.Attributes("raid").Value)
            s3s2g.Checked = CBool(XS3s2.Attributes("group").Value)
            s3s2t.Checked = CBool(XS3s2.Attributes("tell").Value)
            XS3s3 = XS3s2.NextSibling
            s3s3.Text = XS3s3.Attributes("ability").Value
            s3s3n.Text = XS3s3.Attributes("abilityNum").Value
            s3s3r.Checked = CBool(XS3s3.Attributes("raid").Value)
            s3s3g.Checked = CBool(XS3s3.Attributes("group").Value)
            s3s3t.Checked = CBool(XS3s3.Attributes("tell").Value)
            's3name
            XS3 = XDoc2.FirstChild.NextSibling.FirstChild.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.FirstChild
            s3name.Text = XS3.InnerText
            ' s4 Block
            Dim XS4 As XmlNode
            Dim XS4s1, XS4s2, XS4s3 As XmlNode
            ' Four sibling steps give index 4 for block s4.
            XS4s1 = XDoc2.FirstChild.NextSibling.FirstChild.NextSibling.NextSibling.NextSibling.NextSibling.FirstChild
            s4s1.Text = XS4s1.Attributes("ability").Value
            s4s1n.Text = XS4s1.Attributes("abilityNum").Value
            s4s1r.Checked = CBool(XS4s1.Attributes("raid").Value)
            s4s1g.Checked = CBool(XS4s1.Attributes("group").Value)
            s4s1t.Checked = CBool(XS4s1.Attributes("tell").Value)
            XS4s2 = XS4s1.NextSibling
            s4s2.Text = XS4s2.Attributes("ability").Value
            s4s2n.Text = XS4s2.Attributes("abilityNum").Value
            s4s2r.Checked = CBool(XS4s2.Attributes("raid").Value)
            s4s2g.Checked = CBool(XS4s2.Attributes("group").Value)
            s4s2t.Checked = CBool(XS4s2.Attributes("tell").Value)
            XS4s3 = XS4s2.NextSibling
            s4s3.Text = XS4s3.Attributes("ability").Value
            s4s3n.Text = XS4s3.Attributes("abilityNum").Value
            s4s3r.Checked = CBool(XS4s3.Attributes("raid").Value)
            s4s3g.Checked = CBool(XS4s3.Attributes("group").Value)
            s4s3t.Checked = CBool(XS4s3.Attributes("tell").Value)
            's4name
            XS4 = XDoc2.FirstChild.NextSibling.FirstChild.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.FirstChild
            s4name.Text = XS4.InnerText
            ' s5 Block
            Dim XS5 As XmlNode
            Dim XS5s1, XS5s2, XS5s3 As XmlNode
            XS5s1 = XDoc2.FirstChild.NextSibling.FirstChild.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.FirstChild
            s5s1.Text = XS5s1.Attributes("ability").Value
            s5s1n.Text = XS5s1.Attributes("abilityNum").Value
            s5s1r.Checked = CBool(XS5s1.Attributes("raid").Value)
            s5s1g.Checked = CBool(XS5s1.Attributes("group").Value)
            s5s1t.Checked = CBool(XS5s1.Attributes("tell").Value)
            XS5s2 = XS5s1.NextSibling
            s5s2.Text = XS5s2.Attributes("ability").Value
            s5s2n.Text = XS5s2.Attributes("abilityNum").Value
            s5s2r.Checked = CBool(XS5s2.Attributes("raid").Value)
            s5s2g.Checked = CBool(XS5s2.Attributes("group").Value)
            s5s2t.Checked = CBool(XS5s2.Attributes("tell").Value)
            XS5s3 = XS5s2.NextSibling
            s5s3.Text = XS5s3.Attributes("ability").Value
            s5s3n.Text = XS5s3.Attributes("abilityNum").Value
            s5s3r.Checked = CBool(XS5s3.Attributes("raid").Value)
            s5s3g.Checked = CBool(XS5s3.Attributes("group").Value)
            s5s3t.Checked = CBool(XS5s3.Attributes("tell").Value)
            's5name
            XS5 = XDoc2.FirstChild.NextSibling.FirstChild.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.FirstChild
            s5name.Text = XS5.InnerText
            ' s6 Block
            Dim XS6 As XmlNode
            Dim XS6s1, XS6s2, XS6s3 As XmlNode
            ' s6 is at index 6, the last slot block before the title nodes.
            XS6s1 = XDoc2.FirstChild.NextSibling.FirstChild.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.FirstChild
            s6s1.Text = XS6s1.Attributes("ability").Value
            s6s1n.Text = XS6s1.Attributes("abilityNum").Value
            s6s1r.Checked = CBool(XS6s1.Attributes("raid").Value)
            s6s1g.Checked = CBool(XS6s1.Attributes("group").Value)
            s6s1t.Checked = CBool(XS6s1.Attributes("tell").Value)
            XS6s2 = XS6s1.NextSibling
            s6s2.Text = XS6s2.Attributes("ability").Value
            s6s2n.Text = XS6s2.Attributes("abilityNum").Value
            s6s2r.Checked = CBool(XS6s2.Attributes("raid").Value)
            s6s2g.Checked = CBool(XS6s2.Attributes("group").Value)
            s6s2t.Checked = CBool(XS6s2.Attributes("tell").Value)
            XS6s3 = XS6s2.NextSibling
            s6s3.Text = XS6s3.Attributes("ability").Value
            s6s3n.Text = XS6s3.Attributes("abilityNum").Value
            s6s3r.Checked = CBool(XS6s3.Attributes("raid").Value)
            s6s3g.Checked = CBool(XS6s3.Attributes("group").Value)
            s6s3t.Checked = CBool(XS6s3.Attributes("tell").Value)
            's6name
            XS6 = XDoc2.FirstChild.NextSibling.FirstChild.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.FirstChild
            ' This is the last title read. After it come only the announcement nodes, each of
            ' which has its own error handler.
            s6name.Text = XS6.InnerText
            ' Announcement Blocks

            ' Raid Block
            Try
                Dim XAnnRaid As XmlNode
                ' The announcement node is also reached by counting siblings from root.FirstChild,
                ' so inserting or removing any earlier element breaks this lookup. The resulting
                ' NullReferenceException is handled by the Catch below, not the outer one.
                XAnnRaid = XDoc2.FirstChild.NextSibling.FirstChild.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling
                Dim RaidSayRAW As String = XAnnRaid.Attributes("OnActivate").Value
                ' The raw script is stored before any parsing. If a later step fails, RaidTextRaw
                ' still holds the full original value that the No branch of the Catch refers to.
                RaidTextRaw = RaidSayRAW
                Dim RaidSay As String
                Dim tmpPosStart As Integer
                Dim tmpPosEnd As Integer

                ' The loader decoded the line-break character references to CR and LF, and this
                ' puts them back. Each break therefore counts as five characters in the offsets
                ' used below.
                RaidSay = Replace(RaidSayRAW, vbCr, "&#xD;")
                RaidSay = Replace(RaidSay, vbLf, "&#xA;")
                ' InStr is 1-based and returns 0 when the text is missing. Mid with a length of -1
                ' then throws ArgumentException, which sends control to the Catch.
                tmpPosStart = InStr(RaidSay, "Activated=false")
                RaidSay = Mid(RaidSay, 1, tmpPosStart - 1)
                ' The search starts at character 12, so a match among the first 11 characters is
                ' ignored. If there is no match, the length in the next line becomes -11 and Mid
                ' throws.
                tmpPosEnd = InStr(12, RaidSay, "raidsay=")
                ' This drops the marker and the 10 characters before it. For example, if
                ' "raidsay=" starts at 50, characters 1 to 39 are kept.
                RaidSay = Mid(RaidSay, 1, tmpPosEnd - 1 - 10)
                ' This drops the first 18 characters. Continuing the example, characters 19 to 39
                ' remain, which is 21 characters. A cut string shorter than 19 characters gives an
                ' empty result rather than an error.
                RaidSay = Mid(RaidSay, 19)
                ' The quote-and-parenthesis markers are removed wherever they appear, including
                ' inside the message text itself.
                RaidSay = Replace(RaidSay, "('", "")
                RaidSay = Replace(RaidSay, "')", "")
                ' The script references are shown to the user as the readable tokens (Spell/CA)
                ' and (Character).
                RaidSay = Replace(RaidSay, "(Parent.RA)", "(Spell/CA)")
                RaidSay = Replace(RaidSay, "(Parent.Parent.RATar)", "(Character)")
                ' "##" is removed everywhere in the text.
                RaidSay = Replace(RaidSay, "##", "")


                RaidText.Text = RaidSay

            Catch ex As Exception
                ' Choosing Yes replaces only this text box with the default wording. All other
                ' controls keep what was already loaded.
                If MsgBox("Error parsing Raid Announcement Text." & vbCr & vbCr & "Reset to default value?", MsgBoxStyle.Critical Or MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Error") = MsgBoxResult.Yes Then
                    RaidText.Text = "Activating (Spell/CA) on (Character)"

                Else
                    ' Choosing No clears the flag and locks the box. This method only ever sets
                    ' the flag to False and never back to True.
                    RaidTextOk = False
                    RaidText.Enabled = False
                    MsgBox("Raid Text editing disabled.  Existing value will be saved.", MsgBoxStyle.Information, "Raid Text Error")

                End If

            End Try

            ' Group Block
            Try
                Dim XAnnGroup As XmlNode
                ' The group node goes through the same pipeline as the raid text, with its own
                ' marker and offsets.
                XAnnGroup = XDoc2.FirstChild.NextSibling.FirstChild.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling
                Dim GroupSayRAW As String = XAnnGroup.Attributes("OnActivate").Value
                GroupTextRaw = GroupSayRAW
                Dim GroupSay As String
                Dim tmpPosStart As Integer
                Dim tmpPosEnd As Integer

                GroupSay = Replace(GroupSayRAW, vbCr, "&#xD;")
                GroupSay = Replace(GroupSay, vbLf, "&#xA;")
                tmpPosStart = InStr(GroupSay, "Activated=false")
                GroupSay = Mid(GroupSay, 1, tmpPosStart - 1)
                ' The search for "gsay=" also starts at character 12, and again the 10 characters
                ' before the marker are dropped.
                tmpPosEnd = InStr(12, GroupSay, "gsay=")
                GroupSay = Mid(GroupSay, 1, tmpPosEnd - 1 - 10)
                ' This drops the first 15 characters. For example, if "gsay=" starts at 40,
                ' characters 1 to 29 are kept and then characters 16 to 29 remain, which is 14
                ' characters.
                GroupSay = Mid(GroupSay, 16)
                GroupSay = Replace(GroupSay, "('", "")
                GroupSay = Replace(GroupSay, "')", "")
                GroupSay = Replace(GroupSay, "(Parent.RA)", "(Spell/CA)")
                GroupSay = Replace(GroupSay, "(Parent.Parent.RATar)", "(Character)")
                GroupSay = Replace(GroupSay, "##", "")

                GroupText.Text = GroupSay

            Catch ex As Exception
                If MsgBox("Error parsing Group Announcement Text." & vbCr & vbCr & "Reset to default value?", MsgBoxStyle.Critical Or MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Error") = MsgBoxResult.Yes Then
                    ' The group text uses the same default wording as the raid text.
                    GroupText.Text = "Activating (Spell/CA) on (Character)"

                Else
                    GroupTextOk = False
                    GroupText.Enabled = False
                    MsgBox("Group Text editing disabled.  Existing value will be saved.", MsgBoxStyle.Information, "Group Text Error")

                End If

            End Try

            ' Tell Block
            Try
                Dim XAnnTell As XmlNode
                XAnnTell = XDoc2.FirstChild.NextSibling.FirstChild.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling
                Dim TellSayRAW As String = XAnnTell.Attributes("OnActivate").Value
                TellTextRaw = TellSayRAW
                Dim TellSay As String
                Dim tmpPosStart As Integer
                Dim tmpPosEnd As Integer

                TellSay = Replace(TellSayRAW, vbCr, "&#xD;")
                TellSay = Replace(TellSay, vbLf, "&#xA;")
                tmpPosStart = InStr(TellSay, "Activated=false")
                TellSay = Mid(TellSay, 1, tmpPosStart - 1)
                ' The marker includes the full target reference, so a tell aimed at any other
                ' target does not match. InStr then returns 0 and Mid throws. The search starts at
                ' character 43.
                tmpPosEnd = InStr(43, TellSay, "tell=(Parent.Parent.RATar)")
                TellSay = Mid(TellSay, 1, tmpPosEnd - 1 - 10)
                ' This drops the first 40 characters. For example, if the marker starts at 80,
                ' characters 1 to 69 are kept and then characters 41 to 69 remain, which is 29
                ' characters before trimming.
                TellSay = Mid(TellSay, 41)
                ' Trimming comes before the quote markers are stripped, so only spaces outside
                ' them are removed here.
                TellSay = Trim(TellSay)
                TellSay = Replace(TellSay, "('", "")
                TellSay = Replace(TellSay, "')", "")
                TellSay = Replace(TellSay, "(Parent.RA)", "(Spell/CA)")
                TellSay = Replace(TellSay, "(Parent.Parent.RATar)", "(Character)")
                TellSay = Replace(TellSay, "##", "")
                ' This removes any trailing spaces left exposed once "')" or "##" at the end has
                ' been stripped.
                TellSay = RTrim(TellSay)

                TellText.Text = TellSay

            Catch ex As Exception
                If MsgBox("Error parsing Tell Announcement Text." & vbCr & vbCr & "Reset to default value?", MsgBoxStyle.Critical Or MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Error") = MsgBoxResult.Yes Then
                    ' The tell default says "on you" in place of the (Character) token.
                    TellText.Text = "Activating (Spell/CA) on you"

                Else
                    TellTextOk = False
                    TellText.Enabled = False
                    MsgBox("Tell Text editing disabled.  Existing value will be saved.", MsgBoxStyle.Information, "Tell Text Error")

                End If

            End Try

        Catch ex As Exception

            ' This handler catches load errors, missing nodes or attributes, and CBool failures in
            ' the slot and title steps. Controls filled before the failing step keep the values
            ' set from the file.
            If MsgBox("Error Processing File." & vbCr & vbCr & "Reset to default values?", MsgBoxStyle.Critical Or MsgBoxStyle.YesNo, "File Error") = MsgBoxResult.Yes Then
                RestoreDefaults()

            Else
                ' The message tells the user the application is ending, and then the form is
                ' closed.
                MsgBox("Critical Error Processing File.  Application Closing.", MsgBoxStyle.Critical, "Critical Error")
                Me.Close()
            End If

        End Try

    End Sub
#End Region

End Class
