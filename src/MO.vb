''' <summary>
''' Pontos de assentimento ventral (Mo) de cada órgão e víscera, shown by selecao inside its panel ver.
''' </summary>
Public Class MO
    Inherits PontosDosMeridianos

    Public Sub New()
        MyBase.New("PONTOS DE ASSENTIMENTO VENTRAL (MO)", _
            "Os Pontos Mo (Assentimento Ventral) situam-se no tórax e no abdome, perto do órgão ou víscera a que correspondem; sua sensibilidade à palpação ajuda no diagnóstico e são usados no tratamento", _
            "P1", "E25", "VC12", "F13", "VC14", "VC4", "VC3", "VB25", "VC17", "VC5", "VB24", "F14")
    End Sub
End Class
