Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Private typeItem As New cTypeStructure 'used in reporte drag/drop products
    '*****************************VARIABLE*SECTION******************************
    Dim Dragging As Boolean = False      'frame can or cant be moved   
    ''' <summary>
    ''' VB array bounds are upper indices, so Pages(12) holds thirteen slots, 0 through 12, as does
    ''' Tab_Page.
    ''' </summary>
    Dim Pages(12) As RadioButton        'tab control 1 page
    Dim Tab_Page(12) As TabControl      'tab control        
    ''' <summary>
    ''' Upper index 4 gives five slots, 0 through 4, here and in the other arrays declared with (4).
    ''' </summary>
    Dim Outsidepanel(4) As Panel        '(used for tile) 4sides top,bottom,left,right border 
    Dim Insidepanel(4) As Panel         '(used for tile) 4sides top,bottom,left,right border 
    Dim outsidePic(4) As PictureBox    '(used for tile) outer border 
    Dim pnlLabel(4) As Panel            'panel for Frame part number label
    Dim Ex_MPBaseFrame(4) As PictureBox 'arrary of 5 frame pics ( base, add1)
    Dim Ex_AddFrame(6) As PictureBox    'array of AddOn frame pics (AddOn)
    Dim lblpanelpartnumber(4) As Label  'base part number labels 
    Dim lblAddOnNumber(6) As Label      'AddOn part number labels
    Dim Text_Note(2) As String          'used on main form to insert part# for notes
    Dim PanelOptions(2) As PictureBox   'picture for options on tab page
    'tile
    Dim intTileInside(7) As Int16
    ''' <summary>
    ''' Inside and outside tile arrays run in parallel, eight slots each, 0 through 7, so one index
    ''' names the same level in all six.
    ''' </summary>
    Dim intTileOutside(7) As Int16
    Dim boolFoundInside(7) As Boolean
    Dim boolFoundOutside(7) As Boolean
    Dim TileOn_InsideLevel(7) As Boolean
    Dim TileOn_OutsideLevel(7) As Boolean

    ''' <summary>
    ''' Controls exist only after InitializeComponent returns, so anything using them must come
    ''' after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Only an explicit Dispose passes disposing True; components stays Nothing when no
        ' container was created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
End Class
