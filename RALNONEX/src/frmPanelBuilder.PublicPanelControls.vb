Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Unlike its Friend neighbours, OutsidePanel_1 is Public, so code outside this assembly can
    ''' read or replace it, and making it Friend would hide it from such code.
    ''' </summary>
    Public WithEvents OutsidePanel_1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' InsidePanel_1 is Public like OutsidePanel_1, so it can also be reached from outside the
    ''' assembly.
    ''' </summary>
    Public WithEvents InsidePanel_1 As System.Windows.Forms.Panel
End Class
