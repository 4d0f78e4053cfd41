''' <summary>
''' Pontos Lo (conexão) de cada meridiano, shown by selecao inside its panel ver.
''' </summary>
Public Class LO
    Inherits PontosDosMeridianos

    Public Sub New()
        MyBase.New("PONTOS LO (CONEXÃO)", _
            "Os Pontos Lo (Conexão) ligam cada meridiano ao seu meridiano acoplado (Yin - Yang) do mesmo elemento, sendo usados para equilibrar a energia entre os dois", _
            "P7", "IG6", "E40", "BP4", "C5", "ID7", "B58", "R4", "PC6", "TA5", "VB37", "F5")
    End Sub
End Class
