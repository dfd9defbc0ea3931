' Builds its controls in code, fills them from cPanel(0) and ShowOptionWindow when the form loads,
' and writes them back only from the OK handler. The private OK flag links the two exits:
' btnOK_Click raises it before closing, and FormClosing turns it into the shared Cancel flag.
Option Strict Off
Option Explicit On

''' <summary>
''' The panel options of cPanel(0): its top trim (Standard = T, None = N) and the shared
''' ShowOptionWindow setting. OK writes them back, sets typeChanged and clears Cancel; any other
''' close leaves the panel as it was and sets Cancel.
''' </summary>
Public Class frmOptionsPanel
    Inherits System.Windows.Forms.Form

    Friend WithEvents optStandard As New RadioButton
    Friend WithEvents optNone As New RadioButton
    Friend WithEvents chkDisplayWindow As New CheckBox
    Friend WithEvents btnOK As New Button
    Friend WithEvents btnCancel As New Button
    Private ReadOnly grpTopTrim As New GroupBox
    Private OK As Boolean

    Public Sub New()
        Text = "Panel Options"
        FormBorderStyle = FormBorderStyle.FixedDialog
        MaximizeBox = False : MinimizeBox = False
        StartPosition = FormStartPosition.CenterParent
        ClientSize = New Size(292, 115)
        grpTopTrim.SetBounds(8, 8, 186, 47) : grpTopTrim.Text = "Top Trim"
        optStandard.SetBounds(10, 18, 80, 20) : optStandard.Text = "Standard"
        optNone.SetBounds(100, 18, 80, 20) : optNone.Text = "None"
        grpTopTrim.Controls.AddRange(New Control() {optStandard, optNone})
        chkDisplayWindow.SetBounds(8, 62, 186, 25) : chkDisplayWindow.Text = "Always show this window"
        btnOK.SetBounds(210, 14, 70, 24) : btnOK.Text = "&OK"
        btnCancel.SetBounds(210, 44, 70, 24) : btnCancel.Text = "&Cancel"
        Controls.AddRange(New Control() {grpTopTrim, chkDisplayWindow, btnOK, btnCancel})
        ' Enter triggers btnOK and Escape triggers btnCancel, so both keys take the same paths as
        ' the buttons.
        AcceptButton = btnOK : CancelButton = btnCancel
    End Sub

    ''' <summary>
    ''' Any top trim other than T shows as None, so pressing OK then stores N in place of that
    ''' value.
    ''' </summary>
    Private Sub frmOptionsPanel_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If cPanel(0).TopTrim = cBELROLIOPanel.TopTrims.T Then
            optStandard.Checked = True
        Else
            optNone.Checked = True
        End If
        chkDisplayWindow.Checked = ShowOptionWindow
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If optStandard.Checked Then
            cPanel(0).TopTrim = cBELROLIOPanel.TopTrims.T
        Else
            cPanel(0).TopTrim = cBELROLIOPanel.TopTrims.N
        End If
        ShowOptionWindow = chkDisplayWindow.Checked
        ' OK must be set before Me.Close, because Close raises FormClosing, which reads this flag
        ' to set Cancel.
        OK = True
        typeChanged = True
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Every way of closing passes through here, including the title bar close box, and only a
    ''' close from btnOK_Click leaves Cancel False.
    ''' </summary>
    Private Sub frmOptionsPanel_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Cancel = Not OK
    End Sub

End Class
