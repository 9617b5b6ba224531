''' <summary>
''' A agenda guarda os itens na ordem em que foram cadastrados.
''' </summary>
Public Class Agenda
    ''' <summary>
    ''' A lista que o ListBox de frmLista usa como DataSource.
    ''' </summary>
    Public ReadOnly Property Itens As New List(Of ItemAgenda)

    Public Sub CadastrarItem(ByVal objItemAgenda As ItemAgenda)
        Itens.Add(objItemAgenda)
    End Sub

    Public Sub RemoverItem(ByVal objItemAgenda As ItemAgenda)
        Itens.Remove(objItemAgenda)
    End Sub

    ''' <summary>
    ''' O texto de todos os itens, na ordem da lista, separados por uma linha em branco.
    ''' </summary>
    Public Function Imprimir() As String
        Return String.Join(vbCrLf & vbCrLf, Itens.Select(Function(objItemAgenda) objItemAgenda.Imprimir()))
    End Function
End Class
