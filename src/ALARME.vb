''' <summary>
''' Pontos de alarme (Xi) de cada meridiano, shown by selecao inside its panel ver.
''' </summary>
Public Class ALARME
    Inherits PontosDosMeridianos

    Public Sub New()
        MyBase.New("PONTOS DE ALARME (XI)", _
            "Os Pontos de Alarme (Xi) são os pontos de acúmulo da energia de cada meridiano; tornam-se dolorosos à palpação nas afecções agudas do órgão ou víscera correspondente e são usados para tratá-las", _
            "P6", "IG7", "E34", "BP8", "C6", "ID6", "B63", "R5", "PC4", "TA7", "VB36", "F6")
    End Sub
End Class
