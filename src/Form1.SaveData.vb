' Writes the form's current settings back into the raid-abilities XML file in FetishFolder by
' loading it, overwriting values at fixed node positions, and saving it over itself. SaveData
' finds nodes purely by position: root children 0 to 6 each hold three slot elements whose
' attributes take the text and check states of one row of controls. Children 7 to 13 hold the
' matching row names, and nodes further along the same sibling chain receive OnActivate scripts
' built from the raid, group and tell text boxes. Each script is converted from the user's
' placeholder markers into concatenated expressions unless its Ok flag is False, in which case the
' stored raw text is written back. The file is written only after all of these updates are made.
Imports System.Xml

Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' Only the final Save is wrapped in Try, so a failure while loading or locating a node throws
    ''' out of this method, and the file on disk is left as it was.
    ''' </summary>
    Public Sub SaveData()
        'Saves data to _Fetish_mainhud_raidabilities.xml
        Dim XMLdoc As New XmlDocument
        ' Load takes a file URL, so the backslashes in FetishFolder are turned into forward
        ' slashes; Save below uses the plain Windows path to the same file.
        XMLdoc.Load("file:///" & Replace(FetishFolder, "\", "/") & "/" & "_Fetish_mainhud_raidabilities.xml")

        ' These are only cursors into the loaded document; several are reused later for other
        ' positions once their earlier nodes have been written.
        Dim nd1, nd2, nd3, nd4, nd5, nd6, nd7, nd8, nd9, nd10, nd11, nd12, nd13, nd14, nd15, nd16, nd17, nd18, xn As XmlNode
        ' The document's first node, such as an XML declaration, is expected to be followed by the
        ' root element; UseNums is stored on that root as the Boolean's string form, True or
        ' False.
        xn = XMLdoc.FirstChild.NextSibling
        xn.Attributes.GetNamedItem("UseNums").Value = UseNum.Checked
        ' Root child 0 holds the three slot elements for the d1 row; each slot takes ability and
        ' abilityNum from text boxes and raid, group and tell from check boxes. GetNamedItem
        ' yields Nothing for an absent attribute, so a slot lacking one of these five attributes
        ' throws here.
        nd1 = XMLdoc.FirstChild.NextSibling.FirstChild.FirstChild
        nd1.Attributes.GetNamedItem("ability").Value = d1s1.Text
        nd1.Attributes.GetNamedItem("abilityNum").Value = d1s1n.Text
        nd1.Attributes.GetNamedItem("raid").Value = d1s1r.Checked
        nd1.Attributes.GetNamedItem("group").Value = d1s1g.Checked
        nd1.Attributes.GetNamedItem("tell").Value = d1s1t.Checked
        ' Slots are reached with NextSibling, so the three slot elements must be adjacent; an XML
        ' comment between them would shift every later slot by one.
        nd2 = nd1.NextSibling
        nd2.Attributes.GetNamedItem("ability").Value = d1s2.Text
        nd2.Attributes.GetNamedItem("abilityNum").Value = d1s2n.Text
        nd2.Attributes.GetNamedItem("raid").Value = d1s2r.Checked
        nd2.Attributes.GetNamedItem("group").Value = d1s2g.Checked
        nd2.Attributes.GetNamedItem("tell").Value = d1s2t.Checked
        nd3 = nd2.NextSibling
        nd3.Attributes.GetNamedItem("ability").Value = d1s3.Text
        nd3.Attributes.GetNamedItem("abilityNum").Value = d1s3n.Text
        nd3.Attributes.GetNamedItem("raid").Value = d1s3r.Checked
        nd3.Attributes.GetNamedItem("group").Value = d1s3g.Checked
        nd3.Attributes.GetNamedItem("tell").Value = d1s3t.Checked

        ' Seven NextSibling steps reach root child 7, whose first child holds the d1 name; setting
        ' InnerText replaces whatever that node contained.
        nd3 = XMLdoc.FirstChild.NextSibling.FirstChild.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.FirstChild
        nd3.InnerText = d1name.Text

        ' Rows s1 to s6 follow the same pattern at root children 1 to 6, and their names sit at
        ' children 8 to 13, one step past the previous name each time.
        nd4 = XMLdoc.FirstChild.NextSibling.FirstChild.NextSibling.FirstChild
        nd4.Attributes.GetNamedItem("ability").Value = s1s1.Text
        nd4.Attributes.GetNamedItem("abilityNum").Value = s1s1n.Text
        nd4.Attributes.GetNamedItem("raid").Value = s1s1r.Checked
        nd4.Attributes.GetNamedItem("group").Value = s1s1g.Checked
        nd4.Attributes.GetNamedItem("tell").Value = s1s1t.Checked
        nd5 = nd4.NextSibling
        nd5.Attributes.GetNamedItem("ability").Value = s1s2.Text
        nd5.Attributes.GetNamedItem("abilityNum").Value = s1s2n.Text
        nd5.Attributes.GetNamedItem("raid").Value = s1s2r.Checked
        nd5.Attributes.GetNamedItem("group").Value = s1s2g.Checked
        nd5.Attributes.GetNamedItem("tell").Value = s1s2t.Checked
        nd6 = nd5.NextSibling
        nd6.Attributes.GetNamedItem("ability").Value = s1s3.Text
        nd6.Attributes.GetNamedItem("abilityNum").Value = s1s3n.Text
        nd6.Attributes.GetNamedItem("raid").Value = s1s3r.Checked
        nd6.Attributes.GetNamedItem("group").Value = s1s3g.Checked
        nd6.Attributes.GetNamedItem("tell").Value = s1s3t.Checked

        nd7 = XMLdoc.FirstChild.NextSibling.FirstChild.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.FirstChild
        nd7.InnerText = s1name.Text

        nd8 = XMLdoc.FirstChild.NextSibling.FirstChild.NextSibling.NextSibling.FirstChild
        nd8.Attributes.GetNamedItem("ability").Value = s2s1.Text
        nd8.Attributes.GetNamedItem("abilityNum").Value = s2s1n.Text
        nd8.Attributes.GetNamedItem("raid").Value = s2s1r.Checked
        nd8.Attributes.GetNamedItem("group").Value = s2s1g.Checked
        nd8.Attributes.GetNamedItem("tell").Value = s2s1t.Checked
        nd9 = nd8.NextSibling
        nd9.Attributes.GetNamedItem("ability").Value = s2s2.Text
        nd9.Attributes.GetNamedItem("abilityNum").Value = s2s2n.Text
        nd9.Attributes.GetNamedItem("raid").Value = s2s2r.Checked
        nd9.Attributes.GetNamedItem("group").Value = s2s2g.Checked
        nd9.Attributes.GetNamedItem("tell").Value = s2s2t.Checked
        nd10 = nd9.NextSibling
        nd10.Attributes.GetNamedItem("ability").Value = s2s3.Text
        nd10.Attributes.GetNamedItem("abilityNum").Value = s2s3n.Text
        nd10.Attributes.GetNamedItem("raid").Value = s2s3r.Checked
        nd10.Attributes.GetNamedItem("group").Value = s2s3g.Checked
        nd10.Attributes.GetNamedItem("tell").Value = s2s3t.Checked

        nd11 = XMLdoc.FirstChild.NextSibling.FirstChild.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.FirstChild
        nd11.InnerText = s2name.Text

        nd12 = XMLdoc.FirstChild.NextSibling.FirstChild.NextSibling.NextSibling.NextSibling.FirstChild
        nd12.Attributes.GetNamedItem("ability").Value = s3s1.Text
        nd12.Attributes.GetNamedItem("abilityNum").Value = s3s1n.Text
        nd12.Attributes.GetNamedItem("raid").Value = s3s1r.Checked
        nd12.Attributes.GetNamedItem("group").Value = s3s1g.Checked
        nd12.Attributes.GetNamedItem("tell").Value = s3s1t.Checked
        nd13 = nd12.NextSibling
        nd13.Attributes.GetNamedItem("ability").Value = s3s2.Text
        nd13.Attributes.GetNamedItem("abilityNum").Value = s3s2n.Text
        nd13.Attributes.GetNamedItem("raid").Value = s3s2r.Checked
        nd13.Attributes.GetNamedItem("group").Value = s3s2g.Checked
        nd13.Attributes.GetNamedItem("tell").Value = s3s2t.Checked
        nd14 = nd13.NextSibling
        nd14.Attributes.GetNamedItem("ability").Value = s3s3.Text
        nd14.Attributes.GetNamedItem("abilityNum").Value = s3s3n.Text
        nd14.Attributes.GetNamedItem("raid").Value = s3s3r.Checked
        nd14.Attributes.GetNamedItem("group").Value = s3s3g.Checked
        nd14.Attributes.GetNamedItem("tell").Value = s3s3t.Checked

        nd15 = XMLdoc.FirstChild.NextSibling.FirstChild.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.FirstChild
        nd15.InnerText = s3name.Text

        nd16 = XMLdoc.FirstChild.NextSibling.FirstChild.NextSibling.NextSibling.NextSibling.NextSibling.FirstChild
        nd16.Attributes.GetNamedItem("ability").Value = s4s1.Text
        nd16.Attributes.GetNamedItem("abilityNum").Value = s4s1n.Text
        nd16.Attributes.GetNamedItem("raid").Value = s4s1r.Checked
        nd16.Attributes.GetNamedItem("group").Value = s4s1g.Checked
        nd16.Attributes.GetNamedItem("tell").Value = s4s1t.Checked
        nd17 = nd16.NextSibling
        nd17.Attributes.GetNamedItem("ability").Value = s4s2.Text
        nd17.Attributes.GetNamedItem("abilityNum").Value = s4s2n.Text
        nd17.Attributes.GetNamedItem("raid").Value = s4s2r.Checked
        nd17.Attributes.GetNamedItem("group").Value = s4s2g.Checked
        nd17.Attributes.GetNamedItem("tell").Value = s4s2t.Checked
        nd18 = nd17.NextSibling
        nd18.Attributes.GetNamedItem("ability").Value = s4s3.Text
        nd18.Attributes.GetNamedItem("abilityNum").Value = s4s3n.Text
        nd18.Attributes.GetNamedItem("raid").Value = s4s3r.Checked
        nd18.Attributes.GetNamedItem("group").Value = s4s3g.Checked
        nd18.Attributes.GetNamedItem("tell").Value = s4s3t.Checked

        xn = XMLdoc.FirstChild.NextSibling.FirstChild.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.FirstChild
        xn.InnerText = s4name.Text

        ' nd1 to nd8 are reused here for rows s5 and s6; the nodes they pointed at before keep the
        ' values already written into the document.
        nd1 = XMLdoc.FirstChild.NextSibling.FirstChild.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.FirstChild
        nd1.Attributes.GetNamedItem("ability").Value = s5s1.Text
        nd1.Attributes.GetNamedItem("abilityNum").Value = s5s1n.Text
        nd1.Attributes.GetNamedItem("raid").Value = s5s1r.Checked
        nd1.Attributes.GetNamedItem("group").Value = s5s1g.Checked
        nd1.Attributes.GetNamedItem("tell").Value = s5s1t.Checked
        nd2 = nd1.NextSibling
        nd2.Attributes.GetNamedItem("ability").Value = s5s2.Text
        nd2.Attributes.GetNamedItem("abilityNum").Value = s5s2n.Text
        nd2.Attributes.GetNamedItem("raid").Value = s5s2r.Checked
        nd2.Attributes.GetNamedItem("group").Value = s5s2g.Checked
        nd2.Attributes.GetNamedItem("tell").Value = s5s2t.Checked
        nd3 = nd2.NextSibling
        nd3.Attributes.GetNamedItem("ability").Value = s5s3.Text
        nd3.Attributes.GetNamedItem("abilityNum").Value = s5s3n.Text
        nd3.Attributes.GetNamedItem("raid").Value = s5s3r.Checked
        nd3.Attributes.GetNamedItem("group").Value = s5s3g.Checked
        nd3.Attributes.GetNamedItem("tell").Value = s5s3t.Checked

        nd4 = XMLdoc.FirstChild.NextSibling.FirstChild.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.FirstChild
        nd4.InnerText = s5name.Text

        nd5 = XMLdoc.FirstChild.NextSibling.FirstChild.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.FirstChild
        nd5.Attributes.GetNamedItem("ability").Value = s6s1.Text
        nd5.Attributes.GetNamedItem("abilityNum").Value = s6s1n.Text
        nd5.Attributes.GetNamedItem("raid").Value = s6s1r.Checked
        nd5.Attributes.GetNamedItem("group").Value = s6s1g.Checked
        nd5.Attributes.GetNamedItem("tell").Value = s6s1t.Checked
        nd6 = nd5.NextSibling
        nd6.Attributes.GetNamedItem("ability").Value = s6s2.Text
        nd6.Attributes.GetNamedItem("abilityNum").Value = s6s2n.Text
        nd6.Attributes.GetNamedItem("raid").Value = s6s2r.Checked
        nd6.Attributes.GetNamedItem("group").Value = s6s2g.Checked
        nd6.Attributes.GetNamedItem("tell").Value = s6s2t.Checked
        nd7 = nd6.NextSibling
        nd7.Attributes.GetNamedItem("ability").Value = s6s3.Text
        nd7.Attributes.GetNamedItem("abilityNum").Value = s6s3n.Text
        nd7.Attributes.GetNamedItem("raid").Value = s6s3r.Checked
        nd7.Attributes.GetNamedItem("group").Value = s6s3g.Checked
        nd7.Attributes.GetNamedItem("tell").Value = s6s3t.Checked

        nd8 = XMLdoc.FirstChild.NextSibling.FirstChild.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.FirstChild
        nd8.InnerText = s6name.Text

        ' The script targets sit much further along the root's child list; this node's OnActivate
        ' attribute receives the raid script.
        nd13 = XMLdoc.FirstChild.NextSibling.FirstChild.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling
        'doing this complicated mess because otherwise it saves the raidtext in a "CDATAsection" which Simple Bot doesn't like. Bad Bot.
        Dim str1, gstr1, tstr As String
        ' a and b hold 1-based InStr positions, where 0 means the marker was not found.
        Dim a, b As Integer
        If RaidTextOk = True Then
            str1 = RaidText.Text
            a = InStr(str1, "(Spell/CA)")
            b = InStr(str1, "(Character)")
            'If it isn't there, we'll add extra junk onto the beginning, and maybe the end as well.
            If Not a = 1 And Not b = 1 Then str1 = "('" & str1
            ' Searching the reversed string for the reversed marker tests whether the text ends
            ' with it: position 1 means the marker is the last thing. The example ends in "now",
            ' so "')" is appended, giving "('Cast (Spell/CA) now')".
            a = InStr(StrReverse(str1), ")AC/llepS(")
            b = InStr(StrReverse(str1), ")retcarahC(")
            If Not a = 1 And Not b = 1 Then str1 = str1 & "')"
            'First, any "(Spell/CA)" that occurs at the beginning or end will be replaced with "(Parent.RA)##('" or "')##(Parent.RA)".
            'Then, we check for any in the middle and replace those with "')##(Parent.RA)##('"
            a = InStr(str1, "(Spell/CA)")
            ' Markers are rewritten one at a time; Replace with start 1 and count 1 hits the first
            ' remaining occurrence, which is the one at a because earlier ones are already gone.
            ' In the example a = 8 and the length is 23, so the end test would need a = 14; the
            ' middle form applies, giving "('Cast ')##(Parent.RA)##(' now')".
            Do While a > 0
                If a = 1 Then
                    str1 = Replace(str1, "(Spell/CA)", "(Parent.RA)##('", 1, 1)
                ElseIf a = Len(str1) - Len("(Spell/CA)") + 1 Then
                    str1 = Replace(str1, "(Spell/CA)", "')##(Parent.RA)", 1, 1)
                Else
                    str1 = Replace(str1, "(Spell/CA)", "')##(Parent.RA)##('", 1, 1)
                End If
                ' The search resumes after a; the text now at a starts with "(Parent" or "')##(",
                ' neither containing the marker, so the loop moves past it and stops when InStr
                ' returns 0.
                a = InStr(a + 1, str1, "(Spell/CA)")
            Loop
            'Ditto, except with (Character)
            a = InStr(str1, "(Character)")
            ' Character markers become the (Parent.Parent.RATar) expression with the same start,
            ' end and middle cases; this runs after the Spell/CA pass, so positions are measured
            ' on the already converted text.
            Do While a > 0
                If a = 1 Then
                    str1 = Replace(str1, "(Character)", "(Parent.Parent.RATar)##('", 1, 1)
                ElseIf a = Len(str1) - Len("(Character)") + 1 Then
                    str1 = Replace(str1, "(Character)", "')##(Parent.Parent.RATar)", 1, 1)
                Else
                    str1 = Replace(str1, "(Character)", "')##(Parent.Parent.RATar)##('", 1, 1)
                End If
                a = InStr(a + 1, str1, "(Character)")
            Loop
            a = InStr(str1, "(Character)")
            Do While a > 0
                If a = 1 Then
                    str1 = Replace(str1, "(Character)", "(Parent.Parent.RATar)##('", 1, 1)
                ElseIf a = Len(str1) - Len("(Character)") + 1 Then
                    str1 = Replace(str1, "(Character)", "')##(Parent.Parent.RATar)", 1, 1)
                Else
                    str1 = Replace(str1, "(Character)", "')##(Parent.Parent.RATar)##('", 1, 1)
                End If
                a = InStr(a + 1, str1, "(Character)")
            Loop
            ' The converted text is written as two identical raidsay lines followed by
            ' Activated=false, each delimited by CRLF, and that whole block becomes the OnActivate
            ' value.
            str1 = vbCrLf & "raidsay=" & str1 & vbCrLf & "raidsay=" & str1 & vbCrLf & "Activated=false" & vbCrLf
            nd13.Attributes.GetNamedItem("OnActivate").Value = str1
        Else
            ' When RaidTextOk is False, the stored raw text is written unchanged and none of the
            ' conversion above applies.
            nd13.Attributes.GetNamedItem("OnActivate").Value = RaidTextRaw
        End If

        ' This node receives the group script, converted exactly as the raid script but read from
        ' GroupText and falling back to GroupTextRaw.
        nd13 = XMLdoc.FirstChild.NextSibling.FirstChild.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling
        'doing this complicated mess because otherwise it saves the grouptext in a "CDATAsection" which Simple Bot doesn't like. Bad Bot.
        If GroupTextOk = True Then
            gstr1 = GroupText.Text
            a = InStr(gstr1, "(Spell/CA)")
            b = InStr(gstr1, "(Character)")
            'If it isn't there, we'll add extra junk onto the beginning, and maybe the end as well.
            If Not a = 1 And Not b = 1 Then gstr1 = "('" & gstr1
            a = InStr(StrReverse(gstr1), ")AC/llepS(")
            b = InStr(StrReverse(gstr1), ")retcarahC(")
            ' With neither marker present at either end, both quotes are added.
            If Not a = 1 And Not b = 1 Then gstr1 = gstr1 & "')"
            'First, any "(Spell/CA)" that occurs at the beginning or end will be replaced with "(Parent.RA)##('" or "')##(Parent.RA)".
            'Then, we check for any in the middle and replace those with "')##(Parent.RA)##('"
            a = InStr(gstr1, "(Spell/CA)")
            ' The same single-occurrence replacement loop as the raid pass; with no marker at all,
            ' for example "ready", the loop never runs and the text stays "('ready')".
            Do While a > 0
                If a = 1 Then
                    gstr1 = Replace(gstr1, "(Spell/CA)", "(Parent.RA)##('", 1, 1)
                ElseIf a = Len(gstr1) - Len("(Spell/CA)") + 1 Then
                    gstr1 = Replace(gstr1, "(Spell/CA)", "')##(Parent.RA)", 1, 1)
                Else
                    gstr1 = Replace(gstr1, "(Spell/CA)", "')##(Parent.RA)##('", 1, 1)
                End If
                a = InStr(a + 1, gstr1, "(Spell/CA)")
            Loop
            'Ditto, except with (Character)
            a = InStr(gstr1, "(Character)")
            Do While a > 0
                If a = 1 Then
                    gstr1 = Replace(gstr1, "(Character)", "(Parent.Parent.RATar)##('", 1, 1)
                ElseIf a = Len(gstr1) - Len("(Character)") + 1 Then
                    gstr1 = Replace(gstr1, "(Character)", "')##(Parent.Parent.RATar)", 1, 1)
                Else
                    gstr1 = Replace(gstr1, "(Character)", "')##(Parent.Parent.RATar)##('", 1, 1)
                End If
                a = InStr(a + 1, gstr1, "(Character)")
            Loop
            ' Group output uses gsay= lines in the same two-line-plus-Activated layout as the raid
            ' script.
            gstr1 = vbCrLf & "gsay=" & gstr1 & vbCrLf & "gsay=" & gstr1 & vbCrLf & "Activated=false" & vbCrLf
            nd13.Attributes.GetNamedItem("OnActivate").Value = gstr1
        Else
            nd13.Attributes.GetNamedItem("OnActivate").Value = GroupTextRaw
        End If

        ' This node's OnActivate receives the tell script built from TellText, or TellTextRaw when
        ' TellTextOk is False.
        nd13 = XMLdoc.FirstChild.NextSibling.FirstChild.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling.NextSibling
        'doing this complicated mess because otherwise it saves the tell in a "CDATAsection" which Simple Bot doesn't like. Bad Bot.
        If TellTextOk = True Then
            tstr = TellText.Text
            ' Every tell text starts with a space after this line, so a and b can never be 1
            ' below. The "('" prefix is always added, and the a = 1 branches in the two tell loops
            ' never run.
            If Mid(tstr, 1, 1) <> " " Then tstr = " " & tstr
            a = InStr(tstr, "(Spell/CA)")
            b = InStr(tstr, "(Character)")
            'If it isn't there, we'll add extra junk onto the beginning, and maybe the end as well.
            If Not a = 1 And Not b = 1 Then tstr = "('" & tstr
            a = InStr(StrReverse(tstr), ")AC/llepS(")
            b = InStr(StrReverse(tstr), ")retcarahC(")
            ' The end check still applies, so a tell ending in a marker gets no closing quote, and
            ' that marker is rewritten by the end branch below.
            If Not a = 1 And Not b = 1 Then tstr = tstr & "')"
            'First, any "(Spell/CA)" that occurs at the beginning or end will be replaced with "(Parent.RA)##('" or "')##(Parent.RA)".
            'Then, we check for any in the middle and replace those with "')##(Parent.RA)##('"
            a = InStr(tstr, "(Spell/CA)")
            Do While a > 0
                If a = 1 Then
                    tstr = Replace(tstr, "(Spell/CA)", "(Parent.RA)##('", 1, 1)
                ElseIf a = Len(tstr) - Len("(Spell/CA)") + 1 Then
                    tstr = Replace(tstr, "(Spell/CA)", "')##(Parent.RA)", 1, 1)
                Else
                    tstr = Replace(tstr, "(Spell/CA)", "')##(Parent.RA)##('", 1, 1)
                End If
                a = InStr(a + 1, tstr, "(Spell/CA)")
            Loop
            'Ditto, except with (Character)
            a = InStr(tstr, "(Character)")
            ' Character markers in the tell text are converted the same way as in the raid and
            ' group passes.
            Do While a > 0
                If a = 1 Then
                    tstr = Replace(tstr, "(Character)", "(Parent.Parent.RATar)##('", 1, 1)
                ElseIf a = Len(tstr) - Len("(Character)") + 1 Then
                    tstr = Replace(tstr, "(Character)", "')##(Parent.Parent.RATar)", 1, 1)
                Else
                    tstr = Replace(tstr, "(Character)", "')##(Parent.Parent.RATar)##('", 1, 1)
                End If
                a = InStr(a + 1, tstr, "(Character)")
            Loop
            ' Each tell line puts (Parent.Parent.RATar)## before the converted text; for "hi" it
            ' becomes " hi", then "(' hi')", and the line reads tell=(Parent.Parent.RATar)##('
            ' hi').
            tstr = vbCrLf & "tell=(Parent.Parent.RATar)##" & tstr & vbCrLf & "tell=(Parent.Parent.RATar)##" & tstr & vbCrLf & "Activated=false" & vbCrLf
            nd13.Attributes.GetNamedItem("OnActivate").Value = tstr
        Else
            nd13.Attributes.GetNamedItem("OnActivate").Value = TellTextRaw
        End If

        ' Save overwrites the file that was loaded; this is the only guarded step, and its
        ' exception message is shown in a warning box instead of propagating to the caller.
        Try
            XMLdoc.Save(FetishFolder & "\_Fetish_mainhud_raidabilities.xml")
            ' The confirmation appears only after Save returns without an exception.
            MsgBox("Data Saved.", MsgBoxStyle.OkOnly, "Saved")
        Catch ex As Exception
            MsgBox("Error: " & ex.Message, MsgBoxStyle.Exclamation)
        End Try

    End Sub
End Class
