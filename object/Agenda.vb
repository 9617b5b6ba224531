''' <summary>
''' A agenda guarda os itens na ordem em que foram cadastrados.
''' </summary>
Public Class Agenda
    ''' <summary>
    ''' A lista que o ListBox de frmLista usa como DataSource. Uma BindingList avisa o ListBox das
    ''' remoções, para que ele não selecione uma posição que já não existe.
    ''' </summary>
    Public ReadOnly Property Itens As New System.ComponentModel.BindingList(Of ItemAgenda)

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
