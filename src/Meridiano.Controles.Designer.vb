Partial Class Meridiano
    Inherits System.Windows.Forms.Form

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents COMBO1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents janela As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents GroupO As System.Windows.Forms.GroupBox
    Friend WithEvents qualponto As System.Windows.Forms.Label
    Friend WithEvents qualmeridiano As System.Windows.Forms.Label
    Friend WithEvents Balao As System.Windows.Forms.ToolTip
    Friend WithEvents saida As System.Windows.Forms.Button
    Friend WithEvents QTabPage1 As Qios.DevSuite.Components.QTabPage
    Friend WithEvents QTabPage2 As Qios.DevSuite.Components.QTabPage
    Friend WithEvents QTabPage3 As Qios.DevSuite.Components.QTabPage
    Friend WithEvents QTabPage4 As Qios.DevSuite.Components.QTabPage
    Friend WithEvents QTabPage5 As Qios.DevSuite.Components.QTabPage
    Friend WithEvents QTabPage6 As Qios.DevSuite.Components.QTabPage
    Friend WithEvents QTabPage7 As Qios.DevSuite.Components.QTabPage
    Friend WithEvents QTabControl1 As Qios.DevSuite.Components.QTabControl
    Friend WithEvents FIGURADERMATOMO As System.Windows.Forms.PictureBox
    Friend WithEvents FIGURANERVO As System.Windows.Forms.PictureBox
    Friend WithEvents FIGURASUPERFICIAL As System.Windows.Forms.PictureBox
    Friend WithEvents rtbdoc As System.Windows.Forms.RichTextBox
    Friend WithEvents tratamentos As System.Windows.Forms.Panel
    Friend WithEvents agulha As System.Windows.Forms.PictureBox
    Friend WithEvents sobremeridiano As System.Windows.Forms.RichTextBox
    Friend WithEvents CloudHeader3 As CloudToolkitN6.CloudHeader
    Public WithEvents KryptonButton2 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Public WithEvents Button2 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Public WithEvents Button3 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Public WithEvents Button5 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Public WithEvents Button4 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Public WithEvents Button6 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
End Class
