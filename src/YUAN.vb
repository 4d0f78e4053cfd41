''' <summary>
''' Pontos fontes (Yuan) de cada meridiano, shown by selecao inside its panel ver.
''' </summary>
Public Class YUAN
    Inherits PontosDosMeridianos

    Public Sub New()
        MyBase.New("PONTOS FONTES (YUAN)", _
            "Os Pontos Yuan (Fonte) são os pontos onde a energia original de cada órgão e víscera aflora no seu meridiano, sendo usados para regulá-lo tanto na deficiência quanto no excesso", _
            "P9", "IG4", "E42", "BP3", "C7", "ID4", "B64", "R3", "PC7", "TA4", "VB40", "F3")
    End Sub
End Class
