''' <summary>
''' Pontos de tonificação e de sedação de cada meridiano, shown by selecao inside its panel ver.
''' Controls, point codes and texts are all set in InitializeComponent.
''' </summary>
Public Class TONSED

End Class
