''' <summary>
''' A contact: adds a birth date to the shared fields, which the constructor sets. Imprimir appends
''' it as a labeled last line, in short date format, after the base text.
''' </summary>
Public Class Contato
    Inherits ItemAgenda

    Public Property DataNascimento As Date

    Public Sub New(ByVal strNome As String, ByVal strEmail As String, ByVal strTelefone As String, ByVal strHomePage As String, ByVal dtDataNascimento As Date)
        MyBase.New(strNome, strEmail, strTelefone, strHomePage)
        DataNascimento = dtDataNascimento
    End Sub

    Public Overrides Function Imprimir() As String
        Return MyBase.Imprimir() & vbCrLf & "Data de Nascimento: " & DataNascimento.ToShortDateString()
    End Function
End Class
