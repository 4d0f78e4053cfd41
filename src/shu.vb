''' <summary>
''' Pontos de assentimento dorsal (Shu) de cada órgão e víscera, shown by selecao inside its panel ver.
''' </summary>
Public Class shu
    Inherits PontosDosMeridianos

    Public Sub New()
        MyBase.New("PONTOS DE ASSENTIMENTO DORSAL (SHU)", _
            "Os Pontos Shu (Assentimento Dorsal) situam-se no dorso, no ramo interno do meridiano da Bexiga, na altura do órgão ou víscera a que correspondem, e são usados no diagnóstico e no tratamento", _
            "B13", "B25", "B21", "B20", "B15", "B27", "B28", "B23", "B14", "B22", "B19", "B18")
    End Sub
End Class
