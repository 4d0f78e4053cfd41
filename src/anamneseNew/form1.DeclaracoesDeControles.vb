' Declares, as fields of the form1 partial class, the controls it holds: toolbar buttons and
' separators, menu items, a Krypton button, Qios tab controls with their pages, panels, labels,
' rich text boxes, a track bar, many combo boxes, and a list view with its column headers. Every
' field is declared WithEvents, so any method of the class can bind to its events with a Handles
' clause. Assigning a new instance to such a field moves those bindings to the new instance. Each
' field stays Nothing until code assigns it, so none of these controls may be used before that.
#Region "Imports"

Imports System
Imports System.Windows.Forms
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Data.OleDb
Imports ComponentFactory.Krypton.Toolkit
Imports System.Drawing.Drawing2D
Imports System.Drawing.Text
Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports CloudToolkitN6
Imports Microsoft.Win32
Imports mRibbon
Imports System.Management
Imports System.Globalization.CultureInfo
#End Region

Namespace anamneseNew
Partial Public Class form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm
    
    ''' <summary>
    ''' Private fields like these toolbar buttons can be reached only from code inside form1.
    ''' </summary>
    Private WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Private WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Private WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Private WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Private WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Private WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Private WithEvents ToolStripButton7 As System.Windows.Forms.ToolStripButton
    Private WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents ToolStripButton8 As System.Windows.Forms.ToolStripButton
    Private WithEvents MenuStrip2 As System.Windows.Forms.MenuStrip
    Private WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' From here on the fields are Friend, so other code in the same assembly can also read them,
    ''' replace them or subscribe to their events.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ANANToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' This is the only Public field, so code outside the assembly that holds a form1 can reach
    ''' this button; its type comes from the same Krypton toolkit as the form's base class.
    ''' </summary>
    Public WithEvents CloudStartMenuButton3 As ComponentFactory.Krypton.Toolkit.KryptonButton
    ''' <summary>
    ''' Qios types are written with their full namespace because no Imports line brings
    ''' Qios.DevSuite.Components into scope.
    ''' </summary>
    Friend WithEvents tabe1 As Qios.DevSuite.Components.QTabControl
    Friend WithEvents QTabPage1 As Qios.DevSuite.Components.QTabPage
    Friend WithEvents fundu As System.Windows.Forms.Panel
    Friend WithEvents Tabe2 As Qios.DevSuite.Components.QTabControl
    Friend WithEvents QTabPage14 As Qios.DevSuite.Components.QTabPage
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents RichTextBox2 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label187 As System.Windows.Forms.Label
    Friend WithEvents GroupBox21 As System.Windows.Forms.GroupBox
    Friend WithEvents Label192 As System.Windows.Forms.Label
    ''' <summary>
    ''' A TrackBar keeps its Value between Minimum and Maximum, and setting Value outside that range
    ''' throws ArgumentOutOfRangeException, so code that maps a stored number onto this slider must
    ''' clamp it first.
    ''' </summary>
    Friend WithEvents escala As System.Windows.Forms.TrackBar
    Friend WithEvents RichTextBox3 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents QTabPage15 As Qios.DevSuite.Components.QTabPage
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents lesa As System.Windows.Forms.ComboBox
    Friend WithEvents Label174 As System.Windows.Forms.Label
    Friend WithEvents funca As System.Windows.Forms.ComboBox
    Friend WithEvents Label173 As System.Windows.Forms.Label
    Friend WithEvents humo As System.Windows.Forms.ComboBox
    Friend WithEvents Label158 As System.Windows.Forms.Label
    Friend WithEvents afetafun As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox8 As System.Windows.Forms.ComboBox
    Friend WithEvents afetahumor As System.Windows.Forms.ComboBox
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents ComboBox21 As System.Windows.Forms.ComboBox
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents ComboBox19 As System.Windows.Forms.ComboBox
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents Label195 As System.Windows.Forms.Label
    Friend WithEvents Label157 As System.Windows.Forms.Label
    Friend WithEvents Label193 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label194 As System.Windows.Forms.Label
    Friend WithEvents Label200 As System.Windows.Forms.Label
    Friend WithEvents houvele As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox13 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox12 As System.Windows.Forms.ComboBox
    Friend WithEvents Label199 As System.Windows.Forms.Label
    Friend WithEvents estadodegeneracao As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents Label198 As System.Windows.Forms.Label
    Friend WithEvents emoco As System.Windows.Forms.ComboBox
    Friend WithEvents Label201 As System.Windows.Forms.Label
    Friend WithEvents Label196 As System.Windows.Forms.Label
    Friend WithEvents QTabPage16 As Qios.DevSuite.Components.QTabPage
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Unlike the other combo boxes in this file, this one is a Qios QComboBox, so it exposes that
    ''' library's members rather than those of System.Windows.Forms.ComboBox.
    ''' </summary>
    Friend WithEvents ComboBox1 As Qios.DevSuite.Components.QComboBox
    ''' <summary>
    ''' In Details view a ListView shows one column per ColumnHeader in its Columns collection, and
    ''' each item's SubItems are matched to those columns by index, so the order of the six headers
    ''' below decides which subitem appears in which column.
    ''' </summary>
    Friend WithEvents dorpaciente As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader16 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader17 As System.Windows.Forms.ColumnHeader
End Class
End Namespace
