''' <summary>
''' Pontos Lo (conexão) de cada meridiano, shown by selecao inside its panel ver.
''' Controls, point codes and texts are all set in InitializeComponent.
''' </summary>
Public Class LO

End Class
