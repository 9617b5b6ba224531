''' <summary>
''' An establishment: adds an address to the shared fields, which the constructor sets. Imprimir
''' appends it as a labeled last line after the base text.
''' </summary>
Public Class Estabelecimento
    Inherits ItemAgenda

    Public Property Endereco As String

    Public Sub New(ByVal strNome As String, ByVal strEmail As String, ByVal strTelefone As String, ByVal strHomePage As String, ByVal strEndereco As String)
        MyBase.New(strNome, strEmail, strTelefone, strHomePage)
        Endereco = strEndereco
    End Sub

    Public Overrides Function Imprimir() As String
        Return MyBase.Imprimir() & vbCrLf & "Endereço: " & Endereco
    End Function
End Class
