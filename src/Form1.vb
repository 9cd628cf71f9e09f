<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The six tables map a class name, as listed in the Class boxes, to the spell name or id of
    ''' one of a set's three slots. Form1_Load fills them. Keys use the default comparer, so
    ''' lookups are case-sensitive.
    ''' </summary>
    Public SpellList1 As New Hashtable() 'class name to the first slot's spell name
    ''' <summary>
    ''' Looking up a key that is not present returns Nothing rather than throwing. The Class box
    ''' handlers put that into a text box, which shows it as empty.
    ''' </summary>
    Public SpellList1n As New Hashtable() 'class name to the first slot's spell id
    Public SpellList2 As New Hashtable 'class name to the second slot's spell name
    Public SpellList2n As New Hashtable() 'class name to the second slot's spell id
    Public SpellList3 As New Hashtable 'class name to the third slot's spell name
    Public SpellList3n As New Hashtable 'class name to the third slot's spell id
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
