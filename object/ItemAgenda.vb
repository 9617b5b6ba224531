''' <summary>
''' Base de todo item da agenda: os dados comuns a Contato e Estabelecimento.
''' </summary>
Public MustInherit Class ItemAgenda
    Public Property Nome As String
    Public Property Email As String
    Public Property Telefone As String
    Public Property HomePage As String

    Protected Sub New(ByVal strNome As String, ByVal strEmail As String, ByVal strTelefone As String, ByVal strHomePage As String)
        Nome = strNome
        Email = strEmail
        Telefone = strTelefone
        HomePage = strHomePage
    End Sub

    ''' <summary>
    ''' Os campos, um por linha, com os rótulos dos formulários de detalhe.
    ''' </summary>
    Public Overridable Function Imprimir() As String
        Return "Nome: " & Nome & vbCrLf &
               "Telefone: " & Telefone & vbCrLf &
               "E-mail: " & Email & vbCrLf &
               "Home Page: " & HomePage
    End Function
End Class
