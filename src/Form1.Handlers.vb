' Handles Form1's events. At load it fills six parallel lookup tables keyed by class name, finds
' _Fetish_mainhud_raidabilities.xml in the parent of the working directory, and reads it through
' LoadFromFile. Each of the seven dropdowns (DefaultDD and Set1DD through Set6DD) copies the
' selected key's three names and their paired numeric strings into its own row of text boxes.
' RestoreDefaults unchecks every option box and picks a fixed class for each row, relying on those
' selection handlers to refill the text. The buttons reload from the file, save through SaveData,
' or close the form, and a small helper writes one XML attribute.
Option Strict On

Imports System.Xml
Imports System.IO
Imports System.Collections

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once when the form opens. The tables must be filled before LoadFromFile runs, so if
    ''' loading changes a dropdown selection, its handler finds every key already present.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Each of the three slots uses two tables with the same keys: SpellList1 holds the display
        ' name and SpellList1n the numeric string that goes with it, and slots 2 and 3 repeat the
        ' pattern below. The keys must match the dropdown items exactly, because the selection
        ' handlers look them up by SelectedItem.
        SpellList1("Warden") = "Photosynthesis VII"
        SpellList1n("Warden") = "853550606"

        SpellList1("Fury") = "Regrowth VII"
        SpellList1n("Fury") = "2460326851"

        SpellList1("Templar") = "Vital Intercession VII"
        SpellList1n("Templar") = "2819125823"

        SpellList1("Inquisitor") = "Penance VII"
        SpellList1n("Inquisitor") = "998195682"

        SpellList1("Mystic") = "Ancestral Ward VII"
        SpellList1n("Mystic") = "1663775277"

        SpellList1("Defiler") = "Ancient Shroud VII"
        SpellList1n("Defiler") = "632641928"

        SpellList1("Necromancer") = "Dark Heart"
        SpellList1n("Necromancer") = "1852049104"

        ' Custom maps to empty strings in all six tables. Choosing it therefore blanks the row's
        ' text boxes instead of leaving the previous class's values in place.
        SpellList1("Custom") = ""
        SpellList1n("Custom") = ""

        SpellList2("Warden") = "Nature's Embrace VII"
        SpellList2n("Warden") = "2977442704"

        SpellList2("Fury") = "Nature's Elixir VII"
        SpellList2n("Fury") = "3584665359"

        SpellList2("Templar") = "Restoration VII"
        SpellList2n("Templar") = "3553854409"

        SpellList2("Inquisitor") = "Ministration VIII"
        SpellList2n("Inquisitor") = "2347916808"

        SpellList2("Mystic") = "Rejuvenation VIII"
        SpellList2n("Mystic") = "423701891"

        SpellList2("Defiler") = "Sacrificial Restoration VII"
        SpellList2n("Defiler") = "1776638355"

        SpellList2("Necromancer") = "Cure Arcane"
        SpellList2n("Necromancer") = "3530975588"

        SpellList2("Custom") = ""
        SpellList2n("Custom") = ""


        SpellList3("Warden") = "Sylvan Bloom VII"
        SpellList3n("Warden") = "2046615093"

        SpellList3("Fury") = "Nature's Salve VIII"
        SpellList3n("Fury") = "2027130211"

        SpellList3("Templar") = "Meliorate VIII"
        SpellList3n("Templar") = "2008130855"

        SpellList3("Inquisitor") = "Fanatical Healing VII"
        SpellList3n("Inquisitor") = "4124612351"

        SpellList3("Mystic") = "Ritual Healing VII"
        SpellList3n("Mystic") = "3754198906"

        SpellList3("Defiler") = "Dire Balm VIII"
        SpellList3n("Defiler") = "1390698267"

        SpellList3("Necromancer") = "Transfer Life IV"
        SpellList3n("Necromancer") = "1244024435"

        SpellList3("Custom") = ""
        SpellList3n("Custom") = ""


        ' The XML file is expected one level above the working directory. For example, a working
        ' directory of C:\X\Plugins gives FetishFolder = C:\X.
        Dim Current As DirectoryInfo = New DirectoryInfo(Environment.CurrentDirectory)

        FetishFolder = Current.Parent.FullName

        ' With no file there is nothing to load, so the form is closed. Exit Sub is needed because
        ' Close does not end this method, and LoadFromFile would otherwise still run against a
        ' missing file.
        If Not File.Exists(FetishFolder & "\_Fetish_mainhud_raidabilities.xml") Then
            MsgBox("_Fetish_mainhud_raidabilities.xml not found." & vbCr & vbCr & "Please run this program from the Plugins folder inside your FetishNightfall folder.", MsgBoxStyle.Critical, "File Not Found")
            Me.Close()
            Exit Sub
        End If


        Dim FetishFile As New FileInfo(FetishFolder & "\_Fetish_mainhud_raidabilities.xml")

        ' A read-only file can be read but not overwritten, so the user is offered a chance to
        ' clear the attribute now. If they decline, or if clearing fails, loading still continues
        ' below.
        If FetishFile.IsReadOnly = True Then
            If MsgBox("_Fetish_mainhud_raidabilities.xml is Read Only" & vbCr & vbCr & "Attempt to make the file writeable?", MsgBoxStyle.YesNo, "File Read Only") = MsgBoxResult.Yes Then
                Try
                    ' This changes the attribute on disk. If the account lacks permission it
                    ' throws, and the Catch reports the problem instead of ending the load.
                    FetishFile.IsReadOnly = False
                    MsgBox("File successfully made writeable.", MsgBoxStyle.Information, "Success")
                Catch ex As Exception
                    MsgBox("Unable to make the file writeable.  You may not have the proper permissions with your current account." & vbCr & vbCr & "Please make the file writeable and rerun this program.", MsgBoxStyle.Critical, "File Read Only")
                End Try
            End If
        End If

        ' Fills the form's controls from the XML file. The Undo button calls this same routine
        ' later.
        LoadFromFile()

    End Sub

    ''' <summary>
    ''' Writes one string attribute on the element currently open in writer, so it must be called
    ''' after WriteStartElement and before any child content of that element. WriteValue escapes
    ''' characters such as quotes and ampersands in the value.
    ''' </summary>
    Private Sub WriteAttribute(ByVal writer As XmlWriter, _
                           ByVal AttributeName As String, _
                           ByVal AttributeValue As String)
        writer.WriteStartAttribute(AttributeName)
        writer.WriteValue(AttributeValue)
        writer.WriteEndAttribute()
    End Sub

    ''' <summary>
    ''' Copies the chosen class's data into the default row. For example, selecting Templar sets
    ''' d1s1 to "Vital Intercession VII" and d1s1n to "2819125823", then slots 2 and 3 follow from
    ''' SpellList2/2n and SpellList3/3n.
    ''' </summary>
    Private Sub DefaultDD_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DefaultDD.SelectedIndexChanged

        ' SelectedItem is Nothing when no item is chosen, for example when SelectedIndex is -1. In
        ' that case all seven boxes in the row are cleared rather than looked up.
        If DefaultDD.SelectedItem Is Nothing Then
            d1s1.Text = ""
            d1s1n.Text = ""
            d1s2.Text = ""
            d1s2n.Text = ""
            d1s3.Text = ""
            d1s3n.Text = ""
            d1name.Text = ""
        Else
            d1s1.Text = CType(SpellList1.Item(DefaultDD.SelectedItem), String)
            d1s1n.Text = CType(SpellList1n.Item(DefaultDD.SelectedItem), String)
            d1s2.Text = CType(SpellList2.Item(DefaultDD.SelectedItem), String)
            d1s2n.Text = CType(SpellList2n.Item(DefaultDD.SelectedItem), String)
            d1s3.Text = CType(SpellList3.Item(DefaultDD.SelectedItem), String)
            d1s3n.Text = CType(SpellList3n.Item(DefaultDD.SelectedItem), String)
            ' The name box receives the selected key itself, such as "Templar", not a value from
            ' any table.
            d1name.Text = CType(DefaultDD.SelectedItem, String)
        End If

    End Sub

    ''' <summary>
    ''' Same lookup as the default row, but filling the s1 controls: s1sN takes slot N's name and
    ''' s1sNn takes its numeric string.
    ''' </summary>
    Private Sub Set1DD_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Set1DD.SelectedIndexChanged
        If Set1DD.SelectedItem Is Nothing Then
            s1s1.Text = ""
            s1s1n.Text = ""
            s1s2.Text = ""
            s1s2n.Text = ""
            s1s3.Text = ""
            s1s3n.Text = ""
            s1name.Text = ""
        Else
            s1s1.Text = CType(SpellList1.Item(Set1DD.SelectedItem), String)
            s1s1n.Text = CType(SpellList1n.Item(Set1DD.SelectedItem), String)
            s1s2.Text = CType(SpellList2.Item(Set1DD.SelectedItem), String)
            s1s2n.Text = CType(SpellList2n.Item(Set1DD.SelectedItem), String)
            s1s3.Text = CType(SpellList3.Item(Set1DD.SelectedItem), String)
            s1s3n.Text = CType(SpellList3n.Item(Set1DD.SelectedItem), String)
            s1name.Text = CType(Set1DD.SelectedItem, String)
        End If
    End Sub

    ''' <summary>
    ''' Fills the s2 row from the same six tables, keyed by Set2DD's selection.
    ''' </summary>
    Private Sub Set2DD_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Set2DD.SelectedIndexChanged
        If Set2DD.SelectedItem Is Nothing Then
            s2s1.Text = ""
            s2s1n.Text = ""
            s2s2.Text = ""
            s2s2n.Text = ""
            s2s3.Text = ""
            s2s3n.Text = ""
            s2name.Text = ""
        Else
            s2s1.Text = CType(SpellList1.Item(Set2DD.SelectedItem), String)
            s2s1n.Text = CType(SpellList1n.Item(Set2DD.SelectedItem), String)
            s2s2.Text = CType(SpellList2.Item(Set2DD.SelectedItem), String)
            s2s2n.Text = CType(SpellList2n.Item(Set2DD.SelectedItem), String)
            s2s3.Text = CType(SpellList3.Item(Set2DD.SelectedItem), String)
            s2s3n.Text = CType(SpellList3n.Item(Set2DD.SelectedItem), String)
            s2name.Text = CType(Set2DD.SelectedItem, String)
        End If
    End Sub

    ''' <summary>
    ''' Fills the s3 row from the six tables, keyed by Set3DD's selection.
    ''' </summary>
    Private Sub Set3DD_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Set3DD.SelectedIndexChanged
        If Set3DD.SelectedItem Is Nothing Then
            s3s1.Text = ""
            s3s1n.Text = ""
            s3s2.Text = ""
            s3s2n.Text = ""
            s3s3.Text = ""
            s3s3n.Text = ""
            s3name.Text = ""
        Else
            s3s1.Text = CType(SpellList1.Item(Set3DD.SelectedItem), String)
            s3s1n.Text = CType(SpellList1n.Item(Set3DD.SelectedItem), String)
            s3s2.Text = CType(SpellList2.Item(Set3DD.SelectedItem), String)
            s3s2n.Text = CType(SpellList2n.Item(Set3DD.SelectedItem), String)
            s3s3.Text = CType(SpellList3.Item(Set3DD.SelectedItem), String)
            s3s3n.Text = CType(SpellList3n.Item(Set3DD.SelectedItem), String)
            s3name.Text = CType(Set3DD.SelectedItem, String)
        End If
    End Sub

    ''' <summary>
    ''' Fills the s4 row from the six tables, keyed by Set4DD's selection.
    ''' </summary>
    Private Sub Set4DD_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Set4DD.SelectedIndexChanged
        If Set4DD.SelectedItem Is Nothing Then
            s4s1.Text = ""
            s4s1n.Text = ""
            s4s2.Text = ""
            s4s2n.Text = ""
            s4s3.Text = ""
            s4s3n.Text = ""
            s4name.Text = ""
        Else
            s4s1.Text = CType(SpellList1.Item(Set4DD.SelectedItem), String)
            s4s1n.Text = CType(SpellList1n.Item(Set4DD.SelectedItem), String)
            s4s2.Text = CType(SpellList2.Item(Set4DD.SelectedItem), String)
            s4s2n.Text = CType(SpellList2n.Item(Set4DD.SelectedItem), String)
            s4s3.Text = CType(SpellList3.Item(Set4DD.SelectedItem), String)
            s4s3n.Text = CType(SpellList3n.Item(Set4DD.SelectedItem), String)
            s4name.Text = CType(Set4DD.SelectedItem, String)
        End If
    End Sub

    ''' <summary>
    ''' Fills the s5 row from the six tables, keyed by Set5DD's selection.
    ''' </summary>
    Private Sub Set5DD_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Set5DD.SelectedIndexChanged
        If Set5DD.SelectedItem Is Nothing Then
            s5s1.Text = ""
            s5s1n.Text = ""
            s5s2.Text = ""
            s5s2n.Text = ""
            s5s3.Text = ""
            s5s3n.Text = ""
            s5name.Text = ""
        Else
            s5s1.Text = CType(SpellList1.Item(Set5DD.SelectedItem), String)
            s5s1n.Text = CType(SpellList1n.Item(Set5DD.SelectedItem), String)
            s5s2.Text = CType(SpellList2.Item(Set5DD.SelectedItem), String)
            s5s2n.Text = CType(SpellList2n.Item(Set5DD.SelectedItem), String)
            s5s3.Text = CType(SpellList3.Item(Set5DD.SelectedItem), String)
            s5s3n.Text = CType(SpellList3n.Item(Set5DD.SelectedItem), String)
            s5name.Text = CType(Set5DD.SelectedItem, String)
        End If
    End Sub

    ''' <summary>
    ''' Fills the s6 row from the six tables, keyed by Set6DD's selection.
    ''' </summary>
    Private Sub Set6DD_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Set6DD.SelectedIndexChanged
        If Set6DD.SelectedItem Is Nothing Then
            s6s1.Text = ""
            s6s1n.Text = ""
            s6s2.Text = ""
            s6s2n.Text = ""
            s6s3.Text = ""
            s6s3n.Text = ""
            s6name.Text = ""
        Else
            s6s1.Text = CType(SpellList1.Item(Set6DD.SelectedItem), String)
            s6s1n.Text = CType(SpellList1n.Item(Set6DD.SelectedItem), String)
            s6s2.Text = CType(SpellList2.Item(Set6DD.SelectedItem), String)
            s6s2n.Text = CType(SpellList2n.Item(Set6DD.SelectedItem), String)
            s6s3.Text = CType(SpellList3.Item(Set6DD.SelectedItem), String)
            s6s3n.Text = CType(SpellList3n.Item(Set6DD.SelectedItem), String)
            s6name.Text = CType(Set6DD.SelectedItem, String)
        End If
    End Sub

    Private Sub b_RestoreDefaults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b_RestoreDefaults.Click
        RestoreDefaults()
    End Sub

    ''' <summary>
    ''' Puts the form back to a fixed starting state without touching the file; nothing reaches disk
    ''' until SaveData runs. Each row has its nine r/g/t boxes unchecked before its dropdown is set.
    ''' </summary>
    Private Sub RestoreDefaults()
        UseNum.Checked = False

        d1s1r.Checked = False
        d1s1g.Checked = False
        d1s1t.Checked = False
        d1s2r.Checked = False
        d1s2g.Checked = False
        d1s2t.Checked = False
        d1s3r.Checked = False
        d1s3g.Checked = False
        d1s3t.Checked = False

        ' Setting SelectedItem raises DefaultDD_SelectedIndexChanged when the index actually
        ' changes, which refills the row's text boxes. The value must be one of the dropdown's
        ' items for a selection to take effect.
        DefaultDD.SelectedItem = "Necromancer"

        s1s1r.Checked = False
        s1s1g.Checked = False
        s1s1t.Checked = False
        s1s2r.Checked = False
        s1s2g.Checked = False
        s1s2t.Checked = False
        s1s3r.Checked = False
        s1s3g.Checked = False
        s1s3t.Checked = False

        ' Set1 through Set6 receive Warden, Fury, Templar, Inquisitor, Mystic and Defiler in turn,
        ' the same order the tables were filled in Form1_Load.
        Set1DD.SelectedItem = "Warden"

        s2s1r.Checked = False
        s2s1g.Checked = False
        s2s1t.Checked = False
        s2s2r.Checked = False
        s2s2g.Checked = False
        s2s2t.Checked = False
        s2s3r.Checked = False
        s2s3g.Checked = False
        s2s3t.Checked = False

        Set2DD.SelectedItem = "Fury"

        s3s1r.Checked = False
        s3s1g.Checked = False
        s3s1t.Checked = False
        s3s2r.Checked = False
        s3s2g.Checked = False
        s3s2t.Checked = False
        s3s3r.Checked = False
        s3s3g.Checked = False
        s3s3t.Checked = False

        Set3DD.SelectedItem = "Templar"

        s4s1r.Checked = False
        s4s1g.Checked = False
        s4s1t.Checked = False
        s4s2r.Checked = False
        s4s2g.Checked = False
        s4s2t.Checked = False
        s4s3r.Checked = False
        s4s3g.Checked = False
        s4s3t.Checked = False

        Set4DD.SelectedItem = "Inquisitor"

        s5s1r.Checked = False
        s5s1g.Checked = False
        s5s1t.Checked = False
        s5s2r.Checked = False
        s5s2g.Checked = False
        s5s2t.Checked = False
        s5s3r.Checked = False
        s5s3g.Checked = False
        s5s3t.Checked = False

        Set5DD.SelectedItem = "Mystic"

        s6s1r.Checked = False
        s6s1g.Checked = False
        s6s1t.Checked = False
        s6s2r.Checked = False
        s6s2g.Checked = False
        s6s2t.Checked = False
        s6s3r.Checked = False
        s6s3g.Checked = False
        s6s3t.Checked = False

        Set6DD.SelectedItem = "Defiler"

        ' Resets the three message templates. The bracketed parts are literal text placed in the
        ' boxes.
        RaidText.Text = "Activating (Spell/CA) on (Character)"
        GroupText.Text = "Activating (Spell/CA) on (Character)"
        TellText.Text = "Activating (Spell/CA) on you"
    End Sub

    ''' <summary>
    ''' Reloads the form from the XML file, discarding any edits made since the last load.
    ''' </summary>
    Private Sub b_UndoChanges_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b_UndoChanges.Click
        LoadFromFile()
    End Sub

    ''' <summary>
    ''' Writing the file is delegated entirely to SaveData.
    ''' </summary>
    Private Sub b_SaveData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b_SaveData.Click
        SaveData()
    End Sub

    ''' <summary>
    ''' Closes the form without saving, so unsaved edits are lost.
    ''' </summary>
    Private Sub b_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b_close.Click
        Me.Close()
    End Sub
End Class
