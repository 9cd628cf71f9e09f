<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because both directions share one table, a display name that equals some real name would use
    ''' the same key. The indexer would silently overwrite that entry, and Add would throw
    ''' ArgumentException. Keys use the default comparer, so lookups are case-sensitive.
    ''' </summary>
    Public SpellList1 As New Hashtable() 'New "match table" -display name to real name (both directions)
    ''' <summary>
    ''' Looking up a key that is not present returns Nothing rather than throwing. Any caller that
    ''' indexes these tables must check for Nothing before it uses the result.
    ''' </summary>
    Public SpellList1n As New Hashtable() 'New "match table" "display name" to "real name" (simple)
    Public SpellList2 As New Hashtable 'New "match table" (sort of) - Now only "fetish name" to "squishid_button", along with each squishid and button number, button number with squish id, all with "#" between
    Public SpellList2n As New Hashtable() 'New "match table" "fetish name" to "squishid_button" simple
    Public SpellList3 As New Hashtable 'list of commands in each slot (eg Mjolnir = SMITE,RUPT,RATTLE1)
    Public SpellList3n As New Hashtable 'Same as SpellList3 simple, the first 2 letters only from the last string (eg Mjolnir = RUPT,RATTLE1)
    ''' <summary>
    ''' This stays Nothing until code assigns it. Path methods such as Path.Combine throw on a
    ''' Nothing argument, so it must be set before it is used to build a file path.
    ''' </summary>
    Public FetishFolder As String
    'Variables (general) to store if the raid, group, or tell text has/has not changed.
    Public RaidTextOk As Boolean = True
    ''' <summary>
    ''' These start True like RaidTextOk, so all three flags agree before any text is loaded or
    ''' edited. A flag added for another text box should start the same way.
    ''' </summary>
    Public GroupTextOk As Boolean = True
    Public TellTextOk As Boolean = True
    ''' <summary>
    ''' One As clause covers all three names, so each of them is a String. They stay Nothing until
    ''' something assigns them.
    ''' </summary>
    Public RaidTextRaw, GroupTextRaw, TellTextRaw As String 'Variables (general) to store what the raid, group, or tell text raw is stored.

    ''' <summary>
    ''' Field initializers run before this body, so the hashtables and flags above already exist
    ''' when InitializeComponent runs. Designer code that sets Checked, Text or SelectedIndex can
    ''' raise handler events during that call, and those handlers will find the tables ready. No
    ''' control can be used before InitializeComponent returns.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False, the call comes from finalization, and other managed objects
        ' must not be touched. The components container is disposed only on an explicit Dispose.
        ' It is Nothing when the designer added no components that need it.
        If disposing AndAlso components IsNot Nothing Then
            ' This releases only the components registered in the container. Controls on the form
            ' are released through the base class call below.
            components.Dispose()
        End If
        ' This runs whether disposing is True or False, so the form's window handle and child
        ' controls are always released. Moving it inside the If would skip that work during
        ' finalization.
        MyBase.Dispose(disposing)
    End Sub
End Class
