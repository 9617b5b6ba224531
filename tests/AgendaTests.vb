Imports AgendaEletronica.Object.VB

Public Class AgendaTests
    ''' <summary>
    ''' xUnit builds a new instance of the test class for each test, so every test starts with its
    ''' own fresh contact and establishment.
    ''' </summary>
    Private ReadOnly objContato As New Contato("Ana", "ana@exemplo.com", "1111-2222", "ana.exemplo.com", New Date(1990, 5, 20))
    Private ReadOnly objEstabelecimento As New Estabelecimento("Padaria", "pao@exemplo.com", "3333-4444", "pao.exemplo.com", "Rua A, 10")

    <Fact>
    Public Sub ImprimirContatoDaUmCampoPorLinha()
        ' The expected date is formatted with ToShortDateString too, so the test passes under any
        ' current culture.
        Assert.Equal("Nome: Ana" & vbCrLf & "Telefone: 1111-2222" & vbCrLf & "E-mail: ana@exemplo.com" & vbCrLf &
                     "Home Page: ana.exemplo.com" & vbCrLf & "Data de Nascimento: " & New Date(1990, 5, 20).ToShortDateString(),
                     objContato.Imprimir())
    End Sub

    <Fact>
    Public Sub ImprimirEstabelecimentoTerminaNoEndereco()
        Assert.Equal("Nome: Padaria" & vbCrLf & "Telefone: 3333-4444" & vbCrLf & "E-mail: pao@exemplo.com" & vbCrLf &
                     "Home Page: pao.exemplo.com" & vbCrLf & "Endereço: Rua A, 10",
                     objEstabelecimento.Imprimir())
    End Sub

    <Fact>
    Public Sub ImprimirAgendaJuntaOsItensNaOrdem()
        Dim objAgenda As New Agenda()
        ' The establishment goes in first, so the joined text checks insertion order and not
        ' alphabetical order.
        objAgenda.CadastrarItem(objEstabelecimento)
        objAgenda.CadastrarItem(objContato)
        ' Two line breaks go between items, which leaves one blank line between them and none
        ' after the last.
        Assert.Equal(objEstabelecimento.Imprimir() & vbCrLf & vbCrLf & objContato.Imprimir(), objAgenda.Imprimir())
    End Sub

    <Fact>
    Public Sub RemoverItemTiraSoAqueleItem()
        Dim objAgenda As New Agenda()
        objAgenda.CadastrarItem(objContato)
        objAgenda.CadastrarItem(objEstabelecimento)
        objAgenda.RemoverItem(objContato)
        ' Comparing against an array checks both that one item remains and that it is the
        ' establishment instance.
        Assert.Equal(New ItemAgenda() {objEstabelecimento}, objAgenda.Itens)
    End Sub
End Class
