<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Answers the modal boxes that the program opens, as a user would: each box is read into Seen
''' (its message, or the dialog's title) and gets the next queued button; a box without that
''' button is closed.
''' </summary>
Friend Class Dialogs
    Implements IDisposable

    Public ReadOnly Seen As New List(Of String)
    Private ReadOnly answers As Queue(Of String)
    Private ReadOnly handled As New HashSet(Of Form)
    Private WithEvents Ticker As New Windows.Forms.Timer With {.Interval = 50, .Enabled = True}

    Public Sub New(ParamArray buttons As String())
        answers = New Queue(Of String)(buttons)
    End Sub

    Private Sub Ticker_Tick(sender As Object, e As EventArgs) Handles Ticker.Tick
        For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal AndAlso handled.Add(f)).ToList()
            ' Mono's message box keeps its text in this field; the folder dialog has none.
            Dim message = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)?.GetValue(box)
            Seen.Add(If(message, box.Text))
            Dim answer = If(answers.Count = 0, Nothing, answers.Dequeue())
            Dim button = box.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.Text = answer)
            If button Is Nothing Then box.Close() Else button.PerformClick()
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Ticker.Dispose()
    End Sub
End Class

Friend Module Game

    ''' <summary>A new game folder; with a GTA5.exe copied from the given assembly when one is named.</summary>
    Public Function Folder(Optional exe As Assembly = Nothing) As String
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString())
        Directory.CreateDirectory(path)
        If exe IsNot Nothing Then File.Copy(exe.Location, IO.Path.Combine(path, "GTA5.exe"))
        Return path
    End Function

    ''' <summary>This test assembly's FileVersion is the one the program requires.</summary>
    Public ReadOnly RightVersion As Assembly = GetType(Game).Assembly

    ''' <summary>The program's own assembly has another FileVersion.</summary>
    Public ReadOnly WrongVersion As Assembly = GetType(Global.GTA_V.Form1).Assembly

    ''' <summary>Points BROWSER at a recorder script, so that xdg-open hands each page to it.</summary>
    Public Function RecordPages() As String
        Dim log = Folder()
        Dim script = IO.Path.Combine(log, "browser.sh")
        File.WriteAllText(script, "#!/bin/sh" & vbLf & "echo ""$1"" >> """ & log & "/pages""" & vbLf)
        Diagnostics.Process.Start("chmod", "+x " & script).WaitForExit()
        Environment.SetEnvironmentVariable("BROWSER", script)
        Return IO.Path.Combine(log, "pages")
    End Function

    ''' <summary>Waits up to ten seconds for the recorder to hold the given number of pages.</summary>
    Public Function Pages(log As String, count As Integer) As String()
        For i = 1 To 100
            If File.Exists(log) AndAlso File.ReadAllLines(log).Length >= count Then Exit For
            Thread.Sleep(100)
        Next
        Return If(File.Exists(log), File.ReadAllLines(log), New String() {})
    End Function
End Module
