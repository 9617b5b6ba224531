Imports AgendaEletronica.Object.VB

Public Class frmAgenda
    ''' <summary>
    ''' A agenda desta janela, que a lista e os formulários de detalhe usam.
    ''' </summary>
    Public Property Agenda As New Agenda

    Private Sub frmAgenda_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Abre a lista como formulário filho desta janela
        Dim frmLista As New frmLista(Agenda)
        frmLista.MdiParent = Me
        frmLista.Show()
    End Sub
End Class
