' Test helpers: a temporary add-on folder holding a copy of the stand-in, a form opened from its
' Plugins folder as the program opens it, and a timer that answers the message boxes in turn.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Friend Module Addon
    Public FilePath As String

    ' Makes addon/Plugins under a new temporary folder, copies the stand-in into addon (changed by
    ' the given pairs of old and new text, or left out when Nothing is given), and works from Plugins.
    Public Sub NewFolder(ParamArray edits() As String)
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName(), "addon")
        Directory.CreateDirectory(Path.Combine(folder, "Plugins"))
        Directory.SetCurrentDirectory(Path.Combine(folder, "Plugins"))
        FilePath = Path.Combine(folder, "_Fetish_mainhud_raidabilities.xml")
        If edits Is Nothing Then Return
        Dim text As String = File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "_Fetish_mainhud_raidabilities.xml"))
        For i As Integer = 0 To edits.Length - 1 Step 2
            text = text.Replace(edits(i), edits(i + 1))
        Next
        File.WriteAllText(FilePath, text)
    End Sub

    Public Function Open() As RaidAbilitiesEditor.Form1
        Dim form As New RaidAbilitiesEditor.Form1()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    Public Function Box(Of T As Control)(form As Form, name As String) As T
        Return CType(form.Controls.Find(name, True)(0), T)
    End Function
End Module

' Clicks, in each message box that opens, the button whose text is the next reply, and keeps the
' box's caption.
Friend Class Answers
    Implements IDisposable
    Private ReadOnly Replies As Queue(Of String)
    Public ReadOnly Captions As New List(Of String)
    Private WithEvents Clock As New Timer With {.Interval = 50}

    Public Sub New(ParamArray replies() As String)
        Me.Replies = New Queue(Of String)(replies)
        Clock.Start()
    End Sub

    Private Sub Clock_Tick(sender As Object, e As EventArgs) Handles Clock.Tick
        For Each box As Form In Application.OpenForms
            If TypeOf box Is RaidAbilitiesEditor.Form1 Then Continue For
            ' A box that no reply was given for is answered by its first button, so no test hangs.
            Dim reply As String = If(Replies.Count > 0, Replies.Dequeue(), "")
            Dim buttons As List(Of Button) = box.Controls.OfType(Of Button)().ToList()
            Captions.Add(box.Text)
            Dim answer As Button = If(buttons.Find(Function(b) b.Text.Replace("&", "") = reply), buttons(0))
            answer.PerformClick()
            Return
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Clock.Dispose()
    End Sub
End Class
