' Holds the state of the main web-browser window as one part of a partial form class: a WebBrowser
' reference, a tab counter, link and URL strings, a popup permission flag, a skin directory,
' bitmap size and position fields, and the designer's controls. Each control is a Friend
' WithEvents field, so the class's event handlers can bind to it, and other code in the same
' assembly can reach it.
Imports System.Drawing.Drawing2D
Imports System.Threading
Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Link, Href, Url and the other String fields have no initializer, so each starts as Nothing
    ''' until code assigns it.
    ''' </summary>
    Private Link As String
    Private tabCount As Integer
    Private Browse As WebBrowser
    ''' <summary>
    ''' Shared, so a single point is kept for all frmMain instances and can be read without an
    ''' instance.
    ''' </summary>
    Public Shared MPoint As Point
    Private Href As String
    Private [int] As Integer
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents lets handlers in this class attach with Handles clauses; assigning a new object
    ''' to such a field moves those handlers onto the new object.
    ''' </summary>
    Friend WithEvents DeleteHistoryToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ImportExportFavoritesToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FindToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents FavList As ImageList
    Friend WithEvents HistoryViewToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents WorkOffLineToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OpenLinkInNewTab2ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents SaveAsImageToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents DeleteSearchHistoryToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BottomToolStripPanel As ToolStripPanel
    Friend WithEvents TopToolStripPanel As ToolStripPanel
    Friend WithEvents RightToolStripPanel As ToolStripPanel
    Friend WithEvents LeftToolStripPanel As ToolStripPanel
    Friend WithEvents ContentPanel As ToolStripContentPanel
    Friend WithEvents Panel1 As Panel
    Friend WithEvents ToolStripContainer1 As ToolStripContainer
    Friend WithEvents ToolStripDropDownButton3 As ToolStripDropDownButton
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents ToolStripButton5 As ToolStripButton
    Friend WithEvents ToolStripContainer2 As ToolStripContainer
    Friend WithEvents MinimizeToTrayToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents NotifyIcon1 As NotifyIcon
    Friend WithEvents ContextMenuStrip3 As ContextMenuStrip
    Friend WithEvents MinimizeToTrayToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents RestoreToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Label1 As Label
    Friend WithEvents Search As DevComponents.DotNetBar.Controls.TextBoxX
    Private Url As String
    Private Element As HtmlElement
    Private loadFavoritesOnLoad As Boolean
    Private dialog As DialogResult
    Private p As Process
    Private _skinDir As String
    ''' <summary>
    ''' bmpW and bmpH start at 0 and coordBmp at (0,0) until they are set.
    ''' </summary>
    Private bmpW As Integer
    Private bmpH As Integer
    Private coordBmp As Point
    ''' <summary>
    ''' A Boolean starts as False, so popups are refused until this is set.
    ''' </summary>
    Private TempPopAllowed As Boolean ' flag d'autorisation des popups
    Private popURL As String
    Private LastDomain As String
    Public NumFeeds As Integer
    ''' <summary>
    ''' In Win32 this message reports a left-button press in a window's non-client area, such as the
    ''' border or title bar.
    ''' </summary>
    Private Const WM_NCLBUTTONDOWN As Integer = &HA1 '// Left button down
    ''' <summary>
    ''' The Win32 hit-test code for the title bar. Sent with WM_NCLBUTTONDOWN, it marks the press as
    ''' landing on the caption.
    ''' </summary>
    Private Const HTCAPTION As Integer = 2
End Class
