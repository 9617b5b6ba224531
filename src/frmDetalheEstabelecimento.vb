Imports AgendaEletronica.Object.VB

Public Class frmDetalheEstabelecimento
    Public Property DetalheEstabelecimento As Estabelecimento
        Get
            Return _estabelecimento
        End Get
        Set(value As Estabelecimento)
            _estabelecimento = value
        End Set
    End Property

    Private _estabelecimento As Estabelecimento

    ''' <summary>
    ''' Construtor de Cadastro.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Construtor de Edição.
    ''' </summary>
    ''' <param name="objEstabelecimento">Objeto Estabelecimento</param>
    Public Sub New(ByVal objEstabelecimento As Estabelecimento)
        ' InitializeComponent runs first. The object is only stored here, and the fields are
        ' filled when the form loads.
        Me.New()
        Me.DetalheEstabelecimento = objEstabelecimento
    End Sub

    Private Sub btnSair_Click(sender As Object, e As EventArgs) Handles btnSair.Click
        Me.Close()
    End Sub

    Private Sub btnSalvar_Click(sender As Object, e As EventArgs) Handles btnSalvar.Click

        ' Nothing means a new entry. It is built from the fields and added to the book through
        ' frmAgenda, so the form must be an MDI child of frmAgenda.
        If Me.DetalheEstabelecimento Is Nothing Then
            'Se o objeto é Nothing, quer dizer que devo inserir um novo item

            Me.DetalheEstabelecimento = New Estabelecimento(Me.txtNome.Text, Me.txtEmail.Text, Me.txtTelefone.Text, Me.txtHomePage.Text, Me.txtEndereco.Text)

            'Insiro o novo item na lista através do objeto Agenda
            'Para isso, preciso ter em mãos o Form pai, que fica na propriedade MdiParent
            DirectCast(Me.MdiParent, frmAgenda).Agenda.CadastrarItem(Me.DetalheEstabelecimento)
        End If

        'Atualizo os atributos do objeto
        ' When editing, this changes the caller's object directly, so the book keeps the edits
        ' without adding it again.
        Me.DetalheEstabelecimento.Nome = txtNome.Text
        Me.DetalheEstabelecimento.Email = txtEmail.Text
        Me.DetalheEstabelecimento.Telefone = txtTelefone.Text
        Me.DetalheEstabelecimento.HomePage = txtHomePage.Text
        Me.DetalheEstabelecimento.Endereco = txtEndereco.Text

        Me.Close()
    End Sub

    Private Sub frmDetalheEstabelecimento_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Load runs when the form is first shown, so setting the property before showing also
        ' counts as editing.
        If Me.DetalheEstabelecimento IsNot Nothing Then
            'Neste caso, é uma Edição
            'Devo preencher visualmente todos os atributos do Objeto
            Me.MostrarDetalheEstabelecimento()
        End If
    End Sub


    Private Sub MostrarDetalheEstabelecimento()
        txtNome.Text = Me.DetalheEstabelecimento.Nome
        txtEmail.Text = Me.DetalheEstabelecimento.Email
        txtTelefone.Text = Me.DetalheEstabelecimento.Telefone
        txtHomePage.Text = Me.DetalheEstabelecimento.HomePage
        txtEndereco.Text = Me.DetalheEstabelecimento.Endereco
    End Sub

End Class
