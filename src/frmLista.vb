' A list window over an Agenda shows the agenda's items in a list box by their Nome. Its buttons
' open detail, creation and print windows for the selected item or for the whole agenda, or remove
' the selected item after a confirmation. Each window it opens joins this form's own MDI parent.
' The Agenda must be set through the constructor before the form is entered or activated, because
' refilling the list reads Agenda.Itens.
Imports AgendaEletronica.Object.VB

Public Class frmLista
    Private _agenda As Agenda
    Public Property Agenda() As Agenda
        Get
            Return _agenda
        End Get
        Set(ByVal value As Agenda)
            _agenda = value
        End Set
    End Property

    ''' <summary>
    ''' The list stays empty here; it is filled when Enter or Activated fires.
    ''' </summary>
    Public Sub New(ByVal objAgenda As Agenda)
        InitializeComponent()
        Agenda = objAgenda
    End Sub

    Private Sub AbrirDetalheContato(ByVal objContato As Contato)
        ' Cria o formulário de Detalhes do Contato
        Dim frmDetalheContato As New frmDetalheContato(objContato)
        ' The detail window becomes a sibling of this list inside the same MDI container; if this
        ' form has no parent, Nothing is assigned and the window opens on its own.
        frmDetalheContato.MdiParent = Me.MdiParent
        frmDetalheContato.Show()
    End Sub

    Private Sub AbrirDetalheEstabelecimento(ByVal objEstabelecimento As Estabelecimento)
        ' Cria o formulário de Detalhes do Estabelecimento
        Dim frmDetalheEstabelecimento As New frmDetalheEstabelecimento(objEstabelecimento)
        frmDetalheEstabelecimento.MdiParent = Me.MdiParent
        frmDetalheEstabelecimento.Show()
    End Sub

    Private Sub AbrirImpressao(ByVal strTextoImpresso As String)
        ' Cria o formulário de Impressão
        Dim frmImpressao As New frmImpressao(strTextoImpresso)
        frmImpressao.MdiParent = Me.MdiParent
        frmImpressao.Show()
    End Sub

    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        Dim objItemAgenda As ItemAgenda
        ' With no ValueMember set, SelectedValue is the selected item itself; with no selection it
        ' is Nothing and printing is skipped.
        objItemAgenda = CType(lbDados.SelectedValue, ItemAgenda)

        If Not objItemAgenda Is Nothing Then
            Dim strTextoImpresso As String
            strTextoImpresso = objItemAgenda.Imprimir()

            AbrirImpressao(strTextoImpresso)
        End If
    End Sub

    Private Sub btnAlterar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAlterar.Click
        Dim objItemAgenda As ItemAgenda
        objItemAgenda = CType(lbDados.SelectedValue, ItemAgenda)
        ' TypeOf is False for Nothing, so with no selection, or with any other kind of ItemAgenda,
        ' no window opens.
        If TypeOf objItemAgenda Is Contato Then
            AbrirDetalheContato(CType(objItemAgenda, Contato))
        ElseIf TypeOf objItemAgenda Is Estabelecimento Then
            AbrirDetalheEstabelecimento(CType(objItemAgenda, Estabelecimento))
        End If
    End Sub

    Private Sub btnImprimirLista_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimirLista.Click
        AbrirImpressao(Agenda.Imprimir())
    End Sub

    Private Sub btnCriarContato_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCriarContato.Click
        ' Nothing is passed in place of an existing contact, so the detail form gets no contact to
        ' show.
        AbrirDetalheContato(Nothing)
    End Sub

    Private Sub btnCriarEstabelecimento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCriarEstabelecimento.Click
        AbrirDetalheEstabelecimento(Nothing)
    End Sub

    Private Sub btnRemover_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemover.Click
        Dim objItemAgenda As ItemAgenda
        objItemAgenda = CType(lbDados.SelectedValue, ItemAgenda)
        If Not objItemAgenda Is Nothing Then
            ' The item is removed only on Yes, and the list is refilled at once because this form
            ' keeps focus and gets no new Enter or Activated.
            Dim result As DialogResult = MessageBox.Show("Deseja realmente excluir o registro?", "Atenção", MessageBoxButtons.YesNo)
            If (result = DialogResult.Yes) Then
                Agenda.RemoverItem(objItemAgenda)
                PopularListBox()
            End If
        End If
    End Sub

    Private Sub btnSair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSair.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The list is filled only here and after a removal, so changes made in the detail forms appear
    ''' when this form gets focus or is activated again (a form with no MDI parent, and an MDI child
    ''' under Mono, get only Activated).
    ''' </summary>
    Private Sub frmLista_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Enter, Me.Activated
        PopularListBox()
    End Sub

    Private Sub PopularListBox()
        ' The data source is cleared first because Items.Clear throws while a data source is
        ' bound, and rebinding the same Itens object then shows its current contents.
        lbDados.DataSource = Nothing
        lbDados.Items.Clear()
        lbDados.DataSource = Agenda.Itens
        ' Each item is shown by its Nome property.
        lbDados.DisplayMember = "Nome"
    End Sub
End Class
