''' <summary>
''' Pontos de assentimento ventral (Mo) de cada órgão e víscera, shown by selecao inside its panel ver.
''' Controls, point codes and texts are all set in InitializeComponent.
''' </summary>
Public Class MO

End Class
