''' <summary>
''' Pontos de assentimento dorsal (Shu) de cada órgão e víscera, shown by selecao inside its panel ver.
''' Controls, point codes and texts are all set in InitializeComponent.
''' </summary>
Public Class shu

End Class
