Namespace KryptonFormExamples
Partial Public Class form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'MenuItem
    Friend WithEvents QMenuItem48 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem49 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem50 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem51 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem52 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem53 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem54 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem55 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem56 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem57 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem58 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem59 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem60 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem61 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem62 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem63 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem64 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem65 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem66 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem67 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem68 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem69 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem70 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem71 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem72 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem73 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem74 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem76 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem77 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem78 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem79 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem80 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem81 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem82 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem83 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem84 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem85 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem86 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem75 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem87 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem88 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem89 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem90 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem91 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem92 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem93 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem94 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem95 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem96 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem97 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem98 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem99 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem100 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem101 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem102 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem103 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem104 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem105 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem106 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem107 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem108 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem109 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem110 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem111 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem112 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem113 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem114 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem115 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem116 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem117 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem118 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem119 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem120 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem121 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem122 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem123 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem124 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem125 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem126 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem127 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem128 As Qios.DevSuite.Components.QMenuItem

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Public WithEvents KryptonButton10 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Private WithEvents KryptonButton11 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Private WithEvents KryptonButton12 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Private WithEvents KryptonButton13 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Private WithEvents KryptonButton14 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Private WithEvents KryptonButton15 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Private WithEvents KryptonButton16 As ComponentFactory.Krypton.Toolkit.KryptonButton

End Class
End Namespace
