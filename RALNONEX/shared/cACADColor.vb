''' <summary>
''' The colour service of every builder: the default colours of the panel and of each tile type,
''' the ten fabric palette colours, the AutoCAD Color Index (ACI) table with the nearest index of a
''' colour, and the colour picker that LoadColorPicker shows.
''' </summary>
Public Class cACADColor

    Public panelColordefault As Color = Color.FromArgb(128, 128, 128)
    Public tileColorNone As Color = SystemColors.Control
    Public tileColorFabric As Color = Color.FromArgb(0, 102, 153)
    Public tileColorLaminate As Color = Color.FromArgb(204, 178, 140)
    Public tileColorFundation As Color = Color.FromArgb(153, 153, 153)
    Public tileColorGlazed As Color = Color.FromArgb(204, 230, 242)
    Public tileColorSteel As Color = Color.FromArgb(192, 192, 192)
    Public tileColorPerforated As Color = Color.FromArgb(220, 220, 220)
    Public tileColorWood As Color = Color.FromArgb(165, 110, 60)
    Public tileColorWhiteboard As Color = Color.FromArgb(255, 255, 255)
    Public tileColorSpecial As Color = Color.FromArgb(255, 153, 153)
    Public tileColorOpen As Color = Color.FromArgb(242, 242, 242)

    Public Color_1 As Color = Color.FromArgb(0, 102, 153)
    Public Color_2 As Color = Color.FromArgb(153, 0, 0)
    Public Color_3 As Color = Color.FromArgb(0, 102, 51)
    Public Color_4 As Color = Color.FromArgb(102, 51, 0)
    Public Color_5 As Color = Color.FromArgb(51, 51, 102)
    Public Color_6 As Color = Color.FromArgb(153, 102, 0)
    Public Color_7 As Color = Color.FromArgb(102, 0, 102)
    Public Color_8 As Color = Color.FromArgb(0, 51, 51)
    Public Color_9 As Color = Color.FromArgb(76, 76, 76)
    Public Color_10 As Color = Color.FromArgb(178, 178, 153)

    ''' <summary>The picker's answer: True when OK was pressed.</summary>
    Public OkToChangeColor As Boolean
    ''' <summary>The colour the picker was opened on.</summary>
    Public PreviouseColor As Color
    Public ColorToChangeTo As Color
    ''' <summary>The palette as the picker left it, indexes 1 to 10.</summary>
    Public ColorPal_Color(10) As Color
    Public ColorPal_Label(10) As String

    Private ACI(255) As Color

    ''' <summary>
    ''' Fills the AutoCAD Color Index table: 1-9 the standard colours, 10-249 twenty-four hues in
    ''' steps of 15 degrees, each at five brightness levels in full and half saturation, 250-255
    ''' greys.
    ''' </summary>
    Public Sub SetACADColors()
        Dim std() As Color = {Color.Black, Color.FromArgb(255, 0, 0), Color.FromArgb(255, 255, 0), Color.FromArgb(0, 255, 0), _
            Color.FromArgb(0, 255, 255), Color.FromArgb(0, 0, 255), Color.FromArgb(255, 0, 255), Color.FromArgb(255, 255, 255), _
            Color.FromArgb(128, 128, 128), Color.FromArgb(192, 192, 192)}
        Dim levels() As Double = {1.0, 0.8, 0.6, 0.5, 0.3}
        For i As Integer = 0 To 9
            ACI(i) = std(i)
        Next
        For i As Integer = 10 To 249
            Dim hue As Double = ((i - 10) \ 10) * 15
            Dim v As Double = levels(((i - 10) Mod 10) \ 2)
            Dim s As Double = If((i Mod 2) = 0, 1.0, 0.5)
            ACI(i) = FromHsv(hue, s, v)
        Next
        For i As Integer = 250 To 255
            Dim g As Integer = CInt(51 + (i - 250) * 40.8)
            ACI(i) = Color.FromArgb(g, g, g)
        Next
    End Sub

    Private Shared Function FromHsv(ByVal hue As Double, ByVal s As Double, ByVal v As Double) As Color
        Dim c As Double = v * s
        Dim x As Double = c * (1 - Math.Abs((hue / 60) Mod 2 - 1))
        Dim r, g, b As Double
        Select Case CInt(Math.Floor(hue / 60))
            Case 0 : r = c : g = x
            Case 1 : r = x : g = c
            Case 2 : g = c : b = x
            Case 3 : g = x : b = c
            Case 4 : r = x : b = c
            Case Else : r = c : b = x
        End Select
        Dim m As Double = v - c
        Return Color.FromArgb(CInt((r + m) * 255), CInt((g + m) * 255), CInt((b + m) * 255))
    End Function

    ''' <summary>The index (1 to 255) of the ACI colour nearest to the given colour.</summary>
    Public Function FindACAD_Color(ByVal c As Color) As String
        If ACI(7).IsEmpty Then SetACADColors()
        Dim best As Integer = 1
        Dim bestDistance As Integer = Integer.MaxValue
        For i As Integer = 1 To 255
            Dim dr As Integer = CInt(c.R) - ACI(i).R, dg As Integer = CInt(c.G) - ACI(i).G, db As Integer = CInt(c.B) - ACI(i).B
            Dim d As Integer = dr * dr + dg * dg + db * db
            If d < bestDistance Then best = i : bestDistance = d
        Next
        Return CStr(best)
    End Function

    ''' <summary>
    ''' Shows the colour picker on LoadColor with the palette given as ten OLE colour numbers and
    ''' ten labels, each list separated by spaces. Sets OkToChangeColor, PreviouseColor,
    ''' ColorToChangeTo and the palette ColorPal_Color / ColorPal_Label.
    ''' </summary>
    Public Sub LoadColorPicker(ByVal LoadColor As Color, ByVal OleColors As String, ByVal Labels As String)
        Dim cols() As String = Split(Trim(OleColors), " ")
        Dim lbls() As String = Split(Trim(Labels), " ")
        For i As Integer = 1 To 10
            ColorPal_Color(i) = If(i <= cols.Length AndAlso IsNumeric(cols(i - 1)), ColorTranslator.FromOle(CInt(cols(i - 1))), Color.White)
            ColorPal_Label(i) = If(i <= lbls.Length, lbls(i - 1), "")
        Next
        PreviouseColor = LoadColor
        ColorToChangeTo = LoadColor
        Using picker As New frmColorPicker(Me)
            OkToChangeColor = (picker.ShowDialog() = DialogResult.OK)
        End Using
    End Sub

End Class

''' <summary>
''' The colour picker: the ten palette colours with their labels, the chosen colour, and a button
''' for any other colour. Clicking a swatch chooses it, double-clicking redefines it.
''' </summary>
Public Class frmColorPicker
    Inherits Form

    Private ReadOnly owner As cACADColor
    Friend ReadOnly swatches(10) As Button
    Friend ReadOnly labels(10) As TextBox
    Friend ReadOnly chosen As New Panel
    Friend WithEvents cmdOther As New Button
    Friend WithEvents cmdOK As New Button
    Friend WithEvents cmdCancel As New Button

    Public Sub New(ByVal colors As cACADColor)
        owner = colors
        Text = "Color"
        FormBorderStyle = FormBorderStyle.FixedDialog
        MaximizeBox = False : MinimizeBox = False : ShowInTaskbar = False
        StartPosition = FormStartPosition.CenterParent
        ClientSize = New Size(370, 170)
        For i As Integer = 1 To 10
            swatches(i) = New Button With {.Left = 10 + ((i - 1) Mod 5) * 70, .Top = 10 + ((i - 1) \ 5) * 55, .Size = New Size(60, 25), .BackColor = owner.ColorPal_Color(i), .FlatStyle = FlatStyle.Flat, .Tag = i}
            labels(i) = New TextBox With {.Left = swatches(i).Left, .Top = swatches(i).Top + 27, .Width = 60, .Text = owner.ColorPal_Label(i), .CharacterCasing = CharacterCasing.Upper}
            AddHandler swatches(i).Click, AddressOf Swatch_Click
            AddHandler swatches(i).DoubleClick, AddressOf Swatch_DoubleClick
            Controls.Add(swatches(i)) : Controls.Add(labels(i))
        Next
        chosen.SetBounds(10, 125, 60, 30) : chosen.BackColor = owner.ColorToChangeTo : chosen.BorderStyle = BorderStyle.FixedSingle
        cmdOther.SetBounds(80, 128, 90, 25) : cmdOther.Text = "Other..."
        cmdOK.SetBounds(200, 128, 75, 25) : cmdOK.Text = "OK" : cmdOK.DialogResult = DialogResult.OK
        cmdCancel.SetBounds(285, 128, 75, 25) : cmdCancel.Text = "Cancel" : cmdCancel.DialogResult = DialogResult.Cancel
        Controls.AddRange(New Control() {chosen, cmdOther, cmdOK, cmdCancel})
        AcceptButton = cmdOK : CancelButton = cmdCancel
    End Sub

    Private Sub Swatch_Click(ByVal sender As Object, ByVal e As EventArgs)
        chosen.BackColor = DirectCast(sender, Button).BackColor
    End Sub

    Private Sub Swatch_DoubleClick(ByVal sender As Object, ByVal e As EventArgs)
        Dim b As Button = DirectCast(sender, Button)
        Using d As New ColorDialog With {.Color = b.BackColor}
            If d.ShowDialog(Me) = DialogResult.OK Then b.BackColor = d.Color : chosen.BackColor = d.Color
        End Using
    End Sub

    Private Sub cmdOther_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdOther.Click
        Using d As New ColorDialog With {.Color = chosen.BackColor, .FullOpen = True}
            If d.ShowDialog(Me) = DialogResult.OK Then chosen.BackColor = d.Color
        End Using
    End Sub

    Private Sub cmdOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdOK.Click
        owner.ColorToChangeTo = chosen.BackColor
        For i As Integer = 1 To 10
            owner.ColorPal_Color(i) = swatches(i).BackColor
            owner.ColorPal_Label(i) = labels(i).Text
        Next
    End Sub

End Class
