Imports System.Windows.Forms
Imports System.Data.OleDb
Imports AxShockwaveFlashObjects
Imports System.Data.SqlClient
Imports XPlayApi


Namespace KryptonFormExamples
Partial Class form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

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
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ANANToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents thetaSparkle As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Private WithEvents KryptonCheckButton5 As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Private WithEvents KryptonCheckButton4 As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Private WithEvents KryptonButton2 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents QMainMenu1 As Qios.DevSuite.Components.QMainMenu
    Friend WithEvents QMenuItem1 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem2 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem5 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem3 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem4 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem7 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem8 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem6 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem9 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem10 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem11 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem12 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem13 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem15 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem14 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem16 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem17 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem18 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem19 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem20 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem21 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem23 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem22 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem24 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem25 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem26 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem27 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem28 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem29 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem30 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem31 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem32 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem33 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem34 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem35 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem36 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem37 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem38 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem39 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem40 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem41 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem42 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem43 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem44 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem45 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem46 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem47 As Qios.DevSuite.Components.QMenuItem

End Class

End Namespace
