Partial Public Class Anamnese
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Dim at class level makes each of these fields Private to Anamnese and shared by all its
    ''' methods across its partial files. String fields start as Nothing and numeric ones as 0 until
    ''' they are set.
    ''' </summary>
    Dim qual As String
    Dim conta As Integer
    Dim tamanhu As Integer
    Dim oo1 As String
    Dim mostrayin As String
    Dim mostrayang As String
    Dim diagnostico1 As String
    Dim diagnostico2 As String
    Dim diagnostico3 As String
    Dim objetivo1 As String
    Dim objetivo2 As String
    Dim objetivo3 As String
    ''' <summary>
    ''' shu1 through shu12 are twelve String fields, the same count as the mo and xi groups below.
    ''' </summary>
    Dim shu1 As String
    Dim shu2 As String
    Dim shu3 As String
    Dim shu4 As String
    Dim shu5 As String
    Dim shu6 As String
    Dim shu7 As String
    Dim shu8 As String
    Dim shu9 As String
    Dim shu10 As String
    Dim shu11 As String
    Dim shu12 As String
    Dim mo1 As String
    Dim mo2 As String
    Dim mo3 As String
    Dim mo4 As String
    Dim mo5 As String
    Dim mo6 As String
    Dim mo7 As String
    Dim mo8 As String
    Dim mo9 As String
    Dim mo10 As String
    Dim mo11 As String
    Dim mo12 As String
    Dim xi1 As String
    Dim xi2 As String
    Dim xi3 As String
    Dim xi4 As String
    Dim xi5 As String
    Dim xi6 As String
    Dim xi7 As String
    Dim xi8 As String
    Dim xi9 As String
    Dim xi10 As String
    Dim xi11 As String
    Dim xi12 As String

    'relogio
    Dim muitu As Double
    Dim converti As Double
    ''' <summary>
    ''' SizeF holds a width and a height as Single values, so a size stored here keeps fractional
    ''' values.
    ''' </summary>
    Dim tamanhoString As SizeF
    Dim x As Integer

End Class
