Option Strict Off
Option Explicit On

Imports System.Reflection
Imports System.Windows.Forms


Public Class cCursor

    Public Const NUM_OF_CURSORS As Integer = 8

    ''' <summary>
    ''' The declared bound is an upper index, so the array has slots 0 to NUM_OF_CURSORS. The load
    ''' loop fills 0 to NUM_OF_CURSORS - 1.
    ''' </summary>
    Public customCursors(NUM_OF_CURSORS) As Cursor

    ''' <summary>
    ''' The order matters: customCursors(i) is built from the i-th name here.
    ''' </summary>
    Private cursorFileName() As String = {"DragDown.ico", "DragUp.ico", _
        "mouseClick.ico", "noDragDown.ico", "noDragup.ico", _
         "noPointAdd.ico", "noPointClick.ico", "pointAdd.ico"}

    Public Sub LoadCustomCursors()
        Dim assem As Assembly
        Dim [nameSpace] As String

        assem = Assembly.GetExecutingAssembly()

        [nameSpace] = assem.GetName.Name.ToString()

        For i As Integer = 0 To NUM_OF_CURSORS - 1

            Dim strStream As IO.Stream

            ' Each resource is looked up as the assembly name, a dot and the file name, so
            ' renaming the assembly or an icon changes the key.
            strStream = Assembly.GetExecutingAssembly().GetManifestResourceStream([nameSpace] & "." & cursorFileName(i))
            customCursors(i) = New Cursor(strStream)

        Next

    End Sub

End Class
