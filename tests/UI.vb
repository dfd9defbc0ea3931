Imports System.Reflection
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's windows as a user would: answers the modal windows that open while an
''' action runs (message boxes, prompts, the project window) and calls a form's own handlers.
''' </summary>
Public Class Answerer
    Implements IDisposable

    Private WithEvents Ticker As New Timer With {.Interval = 150}
    Private ReadOnly Replies As New Queue(Of Action(Of Form))
    ''' <summary>The title and text of each modal window answered, in order.</summary>
    Public ReadOnly Seen As New List(Of String)

    ''' <summary>Each reply answers the next modal window; once they are used up, windows are closed.</summary>
    Public Sub New(ByVal ParamArray answers() As Action(Of Form))
        For Each a As Action(Of Form) In answers
            Replies.Enqueue(a)
        Next
        Ticker.Start()
    End Sub

    Private ReadOnly Answered As New HashSet(Of Form)

    Private Sub Ticker_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Ticker.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.Visible AndAlso f.Modal AndAlso f.IsHandleCreated AndAlso Answered.Add(f) Then
                Dim msg As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                Seen.Add(f.Text & "|" & If(msg IsNot Nothing, CStr(msg.GetValue(f)), f.GetType().Name))
                Dim reply As Action(Of Form) = If(Replies.Count > 0, Replies.Dequeue(), Sub(x As Form) x.Close())
                ' the reply runs from the message loop, so a window it opens is answered too
                f.BeginInvoke(reply, f)
                Exit For
            End If
        Next
    End Sub

    ''' <summary>A reply that presses the window's button with this caption.</summary>
    Public Shared Function Press(ByVal caption As String) As Action(Of Form)
        Return Sub(f As Form) Button(f, caption).PerformClick()
    End Function

    Public Shared Function Button(ByVal parent As Control, ByVal caption As String) As Button
        For Each c As Control In parent.Controls
            If TypeOf c Is Button AndAlso c.Text.Replace("&", "") = caption Then Return DirectCast(c, Button)
            Dim inner As Button = Button(c, caption)
            If inner IsNot Nothing Then Return inner
        Next
        Return Nothing
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Ticker.Stop()
        Ticker.Dispose()
    End Sub

End Class

Public Module UI

    ''' <summary>Calls a form's own (private) method or handler by name.</summary>
    Public Function Run(ByVal target As Object, ByVal name As String, ByVal ParamArray args() As Object) As Object
        Dim m As MethodInfo = target.GetType().GetMethods(BindingFlags.Instance Or BindingFlags.Static Or BindingFlags.Public Or BindingFlags.NonPublic) _
            .First(Function(x) x.Name = name AndAlso x.GetParameters().Length = args.Length)
        Return m.Invoke(target, args)
    End Function

    ''' <summary>A new, empty project folder with its three subfolders, made the current project.</summary>
    Public Function NewProject(ByVal name As String) As String
        Dim root As String = IO.Path.Combine(IO.Path.GetTempPath(), "pbtests", Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(root)
        RALNONEX.strTheProjectName = name & ".prj"
        RALNONEX.strTheProjectPath = root & "\" & RALNONEX.strTheProjectName
        For Each d As String In {"", "\3DSYM", "\DRAWINGS", "\SIFFILES"}
            MkDir(RALNONEX.strTheProjectPath & d)
        Next
        RALNONEX.strThe3DSym_Dir = RALNONEX.strTheProjectPath & "\3DSYM"
        RALNONEX.strTheDrawings_Dir = RALNONEX.strTheProjectPath & "\DRAWINGS"
        RALNONEX.strTheSIFFiles_Dir = RALNONEX.strTheProjectPath & "\SIFFILES"
        Return RALNONEX.strTheProjectPath.Replace("\", "/")
    End Function

    ''' <summary>A right click as the mouse sends it: the control's MouseDown handlers run, then the popup it
    ''' carries opens with the control as its source.</summary>
    Public Sub RightClickOn(ByVal c As Control)
        For Each msg As Integer In {&H204, &H205}
            Run(c, "WndProc", Message.Create(c.Handle, msg, New IntPtr(2), New IntPtr(&H50005)))
        Next
        Pump()
    End Sub

    ''' <summary>Right-clicks the top trim and closes its popup unused (Escape), then right-clicks the source
    ''' and chooses Catalog View on its popup.</summary>
    Public Sub CatalogViewAfterDismissedTopTrimPopup(ByVal topTrim As Control, ByVal source As Control, ByVal catalogView As ToolStripItem)
        RightClickOn(topTrim)
        topTrim.ContextMenuStrip.Close() ' Escape
        RightClickOn(source)
        catalogView.PerformClick()
    End Sub

    Public Sub Pump()
        For i As Integer = 1 To 5
            Application.DoEvents()
        Next
    End Sub

End Module
