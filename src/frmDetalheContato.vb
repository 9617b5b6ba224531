' Form for viewing and editing one contact. If given a contact, it shows that contact's fields on
' load and writes the edited fields back on save. Without one, saving creates a new contact and
' registers it with the parent agenda. Either way the form then closes.
Imports AgendaEletronica.Object.VB

Public Class frmDetalheContato

    Private _contato As Contato

    Public Property DetalheContato As Contato
        Get
            Return _contato
        End Get
        Set(value As Contato)
            _contato = value
        End Set
    End Property

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub New(ByVal objContato As Contato)
        ' Builds the controls first; the given contact is only shown later, in Load.
        Me.New()
        Me.DetalheContato = objContato
    End Sub

    Private Sub btnSair_Click(sender As Object, e As EventArgs) Handles btnSair.Click
        Me.Close()
    End Sub

    Private Sub btnSalvar_Click(sender As Object, e As EventArgs) Handles btnSalvar.Click
        ' No contact means a new entry, so this form must be an MDI child of frmAgenda.
        If Me.DetalheContato Is Nothing Then
            Me.DetalheContato = New Contato(txtNome.Text, txtEmail.Text, txtTelefone.Text, txtHomePage.Text, dtpDataNascimento.Value)
            CType(Me.MdiParent, frmAgenda).Agenda.CadastrarItem(DetalheContato)
        End If
        DetalheContato.Nome = txtNome.Text
        DetalheContato.Email = txtEmail.Text
        DetalheContato.Telefone = txtTelefone.Text
        DetalheContato.HomePage = txtHomePage.Text
        DetalheContato.DataNascimento = dtpDataNascimento.Value
        Me.Close()
    End Sub

    Private Sub frmDetalheContato_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' A new entry starts with blank fields.
        If Not Me.DetalheContato Is Nothing Then
            MostrarDetalheContato()
        End If
    End Sub

    Private Sub MostrarDetalheContato()
        Me.txtNome.Text = DetalheContato.Nome
        Me.txtEmail.Text = DetalheContato.Email
        Me.txtTelefone.Text = DetalheContato.Telefone
        Me.txtHomePage.Text = DetalheContato.HomePage
        Me.dtpDataNascimento.Value = DetalheContato.DataNascimento
    End Sub
End Class
