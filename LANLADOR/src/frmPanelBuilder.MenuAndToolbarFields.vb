Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every field below is declared WithEvents, so a method in this partial class can bind to it
    ''' with a Handles clause. The binding follows the field, not the object: assigning a new item
    ''' to the field moves its handlers to that item. Each field holds Nothing until it is assigned.
    ''' </summary>
    Protected WithEvents mnuMain As System.Windows.Forms.MenuStrip
    ''' <summary>
    ''' Public, unlike the Friend items, so code outside this assembly can reach the File menu item.
    ''' The Friend items are visible only inside the assembly.
    ''' </summary>
    Public WithEvents mnuFile As System.Windows.Forms.ToolStripMenuItem


    ''' <summary>
    ''' Public like mnuFile, so code outside the assembly can reach the Help menu item.
    ''' </summary>
    Public WithEvents mnuHelp As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Protected like mnuMain, so only forms deriving from frmPanelBuilder can reach it. A
    ''' ContextMenuStrip appears only once it is assigned to a control's ContextMenuStrip property
    ''' or opened with Show.
    ''' </summary>
    Protected WithEvents mnuPopup_File As System.Windows.Forms.ContextMenuStrip
    ''' <summary>
    ''' MnuToolBar is a ToolStrip, not a menu, despite its prefix. The buttons below show on it only
    ''' once they are added to its Items.
    ''' </summary>
    Protected WithEvents MnuToolBar As System.Windows.Forms.ToolStrip


End Class
