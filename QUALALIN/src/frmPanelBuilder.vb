Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.Runtime.InteropServices
Imports System.Drawing.Printing
Imports System.Drawing.Drawing2D
Imports System.Data.OleDb
Imports System.Type
Imports QUALALIN.cTypeStructure

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPanelBuilder
  Inherits System.Windows.Forms.Form

  ''' <summary>
  ''' A compile-time constant, so VB puts the value 3 in at each use; a change takes effect only
  ''' after a rebuild, and nothing can assign it at run time. Being Private Const, it cannot be seen
  ''' outside this class.
  ''' </summary>
  Private Const TILEDRIFTALLOWANCE As Integer = 3

  ''' <summary>
  ''' It is Nothing until assigned. VB's = and &lt;&gt; operators treat Nothing as equal to an empty
  ''' string, but calling a String instance method on it throws NullReferenceException.
  ''' </summary>
  Private CatalogReadPath As String
  Private runcatalog As Boolean
  Private boolCatalogView As Boolean
  ''' <summary>
  ''' mouseX, mouseY, DragX and DragY are plain Integer fields that start at 0 and are not linked to
  ''' each other by anything in these declarations.
  ''' </summary>
  Private mouseX As Integer
  Private mouseY As Integer
  Private DragX As Integer
  Private DragY As Integer
  Private m_Drag As Boolean
  Private newType As Boolean
  ''' <summary>
  ''' A String reference that starts as Nothing. It is separate from the cboTypes and lstTypesList
  ''' controls, so it does not change when their selections change unless code copies the value
  ''' across.
  ''' </summary>
  Private CurrentSelectedType As String
  Private panelTop As Integer
  Private panelLeft As Integer
  ''' <summary>
  ''' HeightNoStatusbar and HeightStatusbar both start at 0. They are ordinary fields, so they keep
  ''' whatever was last stored and do not follow later changes to the form's size.
  ''' </summary>
  Private HeightNoStatusbar As Integer
  Private HeightStatusbar As Integer
  ''' <summary>
  ''' These four view flags all default to False when the form is created, so each view option
  ''' starts switched off until code sets it.
  ''' </summary>
  Private boolViewStatusBar As Boolean
  Private boolAlwaysOnTop As Boolean
  Private boolViewImgOnTile As Boolean
  Private boolViewTips As Boolean
  ''' <summary>
  ''' bool_TAG1, bool_TAG3_IsColor and strsifTag2 are plain fields. They do not update with the
  ''' mnuSIFTag1, mnuSIFTag3Color and mnuSIFTAG2 menu items or with txtTag2; they hold only what
  ''' code stores in them.
  ''' </summary>
  Private bool_TAG3_IsColor As Boolean
  Private bool_TAG1 As Boolean
  Private strsifTag2 As String
  ''' <summary>
  ''' These Boolean state flags all start False and are independent. Nothing in the declarations
  ''' stops, for example, IconGreen and IconRed from both being True at once.
  ''' </summary>
  Private boolReplaceExistFile As Boolean
  Private IconGreen As Boolean
  Private IconRed As Boolean
  Private FileOpened As Boolean
  Private Preview As Boolean
  Private TopTrimOption As Boolean
  Private Stack_Ok As Boolean
  Private bool6InchAdded As Boolean
  Private boolOverPanel As Boolean
  ''' <summary>
  ''' A Short holds -32768 to 32767. Under Option Strict Off, assigning a wider Integer result to it
  ''' compiles silently; at run time a value out of range throws OverflowException unless the
  ''' project turns off integer overflow checks.
  ''' </summary>
  Private Insert_Level As Short
  ''' <summary>
  ''' VB ignores case, so CtrL_Down, Ctrl_Down and CTRL_DOWN all refer to this one field.
  ''' Ctrl_Insert and boolCTRL_OKPlace are separate flags and do not follow it.
  ''' </summary>
  Private CtrL_Down As Boolean
  Private Ctrl_Insert As Boolean
  Private boolCTRL_OKPlace As Boolean
  ''' <summary>
  ''' It starts at 0, which is also the first valid index of a zero-based array, so the default
  ''' value on its own looks the same as a real first-element index.
  ''' </summary>
  Private Captured_Index As Integer
  ''' <summary>
  ''' A total kept as a String, not a number. With Option Strict Off, arithmetic on it converts
  ''' implicitly and throws InvalidCastException if the text is not numeric; concatenation with
  ''' &amp; never converts.
  ''' </summary>
  Private ListPriceTotal As String
  Private GlazedBackIndex As Integer

  Friend WithEvents txtPanelTypeDescription As System.Windows.Forms.TextBox
  Friend WithEvents Label64 As System.Windows.Forms.Label
  ''' <summary>
  ''' lstTypesList is a ListBox and cboTypes a ComboBox. Each keeps its own item collection, so
  ''' adding to one does not add to the other.
  ''' </summary>
  Friend WithEvents lstTypesList As System.Windows.Forms.ListBox
  Friend WithEvents cboTypes As System.Windows.Forms.ComboBox
  Friend WithEvents btnSaveType As System.Windows.Forms.Button
  Friend WithEvents Label127 As System.Windows.Forms.Label
  Friend WithEvents pnlDesign As System.Windows.Forms.Panel
  Friend WithEvents pnlType As System.Windows.Forms.Panel
  Friend WithEvents lblPanelOut1 As System.Windows.Forms.Label
  Friend WithEvents InsidePanel_raceway As System.Windows.Forms.Panel
  Friend WithEvents lblInside As System.Windows.Forms.Label
  Friend WithEvents lblOutside As System.Windows.Forms.Label
  Friend WithEvents InsidePanel_0 As System.Windows.Forms.Panel
  Friend WithEvents lblInMark3 As System.Windows.Forms.Label
  Friend WithEvents OutsidePanel_0 As System.Windows.Forms.Panel
  Friend WithEvents lblOutMark3 As System.Windows.Forms.Label
  Friend WithEvents lblPanelOut0 As System.Windows.Forms.Label
  Friend WithEvents lblTopTrimText As System.Windows.Forms.Label
  Friend WithEvents lblToptrim As System.Windows.Forms.Label
  Friend WithEvents picTopTrimOption As System.Windows.Forms.PictureBox
  Friend WithEvents lblNumberOfAddOn As System.Windows.Forms.Label
  Friend WithEvents Label1 As System.Windows.Forms.Label
  Friend WithEvents fraPanelInfo As System.Windows.Forms.GroupBox
  Friend WithEvents lstPanelPartnumber As System.Windows.Forms.ListBox
  Friend WithEvents pnlTileProperty As System.Windows.Forms.Panel
  Friend WithEvents lblPropPanelPartnum As System.Windows.Forms.Label
  Friend WithEvents lblPropPanelColor As System.Windows.Forms.Label
  Friend WithEvents lblPropPanelLocation As System.Windows.Forms.Label
  Friend WithEvents lblPropPanelWidth As System.Windows.Forms.Label
  Friend WithEvents lblPropPanelHeight As System.Windows.Forms.Label
  Friend WithEvents lblPropPanelLevel As System.Windows.Forms.Label
  Friend WithEvents lblPropPanelSide As System.Windows.Forms.Label
  Friend WithEvents lblPropPanelType As System.Windows.Forms.Label
  Friend WithEvents Label71 As System.Windows.Forms.Label
  Friend WithEvents Label72 As System.Windows.Forms.Label
  Friend WithEvents Label73 As System.Windows.Forms.Label
  Friend WithEvents Label74 As System.Windows.Forms.Label
  Friend WithEvents Label70 As System.Windows.Forms.Label
  Friend WithEvents Label69 As System.Windows.Forms.Label
  Friend WithEvents Label68 As System.Windows.Forms.Label
  Friend WithEvents Label67 As System.Windows.Forms.Label
  Friend WithEvents Label66 As System.Windows.Forms.Label
  Friend WithEvents Label65 As System.Windows.Forms.Label
  Friend WithEvents txtTag2 As System.Windows.Forms.TextBox
  Friend WithEvents Tab_Page7 As System.Windows.Forms.TabControl
  Friend WithEvents tabSingleGlazedD As System.Windows.Forms.TabPage
  Friend WithEvents Label182 As System.Windows.Forms.Label
  ''' <summary>
  ''' The Ex_SingleGlazed and Ex_DoubleGlazed fields are TDIPAD controls from this DLL's own
  ''' namespace, unlike the Ex_ window fields further down, which are plain PictureBoxes.
  ''' </summary>
  Friend WithEvents Ex_SingleGlazedD2 As QUALALIN.TDIPAD
  Friend WithEvents Label6 As System.Windows.Forms.Label
  Friend WithEvents Label26 As System.Windows.Forms.Label
  Friend WithEvents Label27 As System.Windows.Forms.Label
  Friend WithEvents Label31 As System.Windows.Forms.Label
  Friend WithEvents Ex_SingleGlazedD5 As QUALALIN.TDIPAD
  Friend WithEvents Ex_SingleGlazedD4 As QUALALIN.TDIPAD
  Friend WithEvents Ex_SingleGlazedD3 As QUALALIN.TDIPAD
  Friend WithEvents Ex_SingleGlazedD1 As QUALALIN.TDIPAD
  Friend WithEvents Ex_SingleGlazedD0 As QUALALIN.TDIPAD
  Friend WithEvents Label32 As System.Windows.Forms.Label
  Friend WithEvents Label79 As System.Windows.Forms.Label
  Friend WithEvents tabDoubleGlazedD As System.Windows.Forms.TabPage
  Friend WithEvents Label183 As System.Windows.Forms.Label
  Friend WithEvents Label38 As System.Windows.Forms.Label
  Friend WithEvents Label49 As System.Windows.Forms.Label
  Friend WithEvents Label50 As System.Windows.Forms.Label
  Friend WithEvents Label51 As System.Windows.Forms.Label
  Friend WithEvents Label52 As System.Windows.Forms.Label
  Friend WithEvents Label87 As System.Windows.Forms.Label
  Friend WithEvents Ex_DoubleGlazedD2 As QUALALIN.TDIPAD
  Friend WithEvents Ex_DoubleGlazedD5 As QUALALIN.TDIPAD
  Friend WithEvents Ex_DoubleGlazedD4 As QUALALIN.TDIPAD
  Friend WithEvents Ex_DoubleGlazedD3 As QUALALIN.TDIPAD
  Friend WithEvents Ex_DoubleGlazedD1 As QUALALIN.TDIPAD
  Friend WithEvents Ex_DoubleGlazedD0 As QUALALIN.TDIPAD
  Friend WithEvents tabSingleGlazedL As System.Windows.Forms.TabPage
  Friend WithEvents Label176 As System.Windows.Forms.Label
  Friend WithEvents Label177 As System.Windows.Forms.Label
  Friend WithEvents Label178 As System.Windows.Forms.Label
  Friend WithEvents Label179 As System.Windows.Forms.Label
  Friend WithEvents Label180 As System.Windows.Forms.Label
  Friend WithEvents Label184 As System.Windows.Forms.Label
  Friend WithEvents Label181 As System.Windows.Forms.Label
  Friend WithEvents Ex_SingleGlazedL2 As QUALALIN.TDIPAD
  Friend WithEvents Ex_SingleGlazedL5 As QUALALIN.TDIPAD
  Friend WithEvents Ex_SingleGlazedL4 As QUALALIN.TDIPAD
  Friend WithEvents Ex_SingleGlazedL3 As QUALALIN.TDIPAD
  Friend WithEvents Tab_Page5 As System.Windows.Forms.TabControl
  Friend WithEvents TabPage25 As System.Windows.Forms.TabPage
  Friend WithEvents Label30 As System.Windows.Forms.Label
  Friend WithEvents Label46 As System.Windows.Forms.Label
  Friend WithEvents Label53 As System.Windows.Forms.Label
  Friend WithEvents Label54 As System.Windows.Forms.Label
  Friend WithEvents Label55 As System.Windows.Forms.Label
  Friend WithEvents Label63 As System.Windows.Forms.Label
  Friend WithEvents Label75 As System.Windows.Forms.Label
  Friend WithEvents Label76 As System.Windows.Forms.Label
  Friend WithEvents Label84 As System.Windows.Forms.Label
  Friend WithEvents Label109 As System.Windows.Forms.Label
  Friend WithEvents Label12 As System.Windows.Forms.Label
  Friend WithEvents Tab_Page8 As System.Windows.Forms.TabControl
  Friend WithEvents TabPage14 As System.Windows.Forms.TabPage
  Friend WithEvents Label201 As System.Windows.Forms.Label
  Friend WithEvents Label202 As System.Windows.Forms.Label
  Friend WithEvents Label203 As System.Windows.Forms.Label
  Friend WithEvents Label204 As System.Windows.Forms.Label
  Friend WithEvents Label205 As System.Windows.Forms.Label
  Friend WithEvents Label206 As System.Windows.Forms.Label
  Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
  Friend WithEvents Label207 As System.Windows.Forms.Label
  Friend WithEvents Label208 As System.Windows.Forms.Label
  Friend WithEvents Label209 As System.Windows.Forms.Label
  Friend WithEvents Label210 As System.Windows.Forms.Label
  Friend WithEvents Label211 As System.Windows.Forms.Label
  Friend WithEvents Label212 As System.Windows.Forms.Label

End Class
