Imports System.Runtime.InteropServices


Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Private typeItem As New cTypeStructure

    Dim Dragging As Boolean = False
    ''' <summary>
    ''' Control arrays are declared with explicit bounds, so Pages and Tab_Page each hold ten slots
    ''' indexed 0 to 9, all Nothing until filled.
    ''' </summary>
    Private Pages() As RadioButton = New RadioButton(0 To 9) {}
    Private Tab_Page() As TabControl = New TabControl(0 To 9) {}
    Private Outsidepanel() As Panel = New Panel(0 To 1) {}
    Private Insidepanel() As Panel = New Panel(0 To 1) {}
    Private outsidePic() As PictureBox = New PictureBox(0 To 1) {}
    Private lblClampOn() As Label = New Label(0 To 1) {}
    Private lblpanelout() As Label = New Label(0 To 2) {}
    Private Ex_ScreenAssembly() As PictureBox = New PictureBox(0 To 4) {}

    Private Ex_ClampOn() As PictureBox = New PictureBox(0 To 1) {}
    Private Text_Note() As String = New String(0 To 2) {}
    ''' <summary>
    ''' These three arrays run 0 To 10, giving eleven parallel slots per outside level; a level
    ''' index above 10 throws IndexOutOfRangeException.
    ''' </summary>
    Private intTileOutside() As Short = New Short(0 To 10) {}
    Private boolFoundOutside() As Boolean = New Boolean(0 To 10) {}
    Private TileOn_OutsideLevel() As Boolean = New Boolean(0 To 10) {}

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is disposed only on an explicit Dispose call, not from the finalizer, and
        ' only if the designer created it; MyBase.Dispose runs either way.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
